Imports Microsoft.Win32
Imports System.Drawing.Printing

Namespace ObraVex

    Partial Public Class MJ602_01

    End Class

End Namespace
