Namespace ObraVex
Partial Public Class MJ602_03

End Class
End Namespace
