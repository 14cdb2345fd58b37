Imports System.Windows.Forms
Namespace ObraVex
Partial Public Class MJ602_03

End Class
End Namespace
