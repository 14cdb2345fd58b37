' Version dialog with two handlers: one closes the form, the other opens the home page link in an
' external process, and each shows any exception's message instead of letting it propagate.
Namespace ObraVex
Public Class Form_Version
    Private Sub BT_Close_Click(sender As Object, e As EventArgs) Handles BT_Close.Click
        Try
            Me.Close()
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub LLB_HomePage_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LLB_HomePage.LinkClicked
        Try
            ' If starting the process fails, the catch below shows the error message and the
            ' dialog stays open.
            System.Diagnostics.Process.Start("http://www.homepage.example/")
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class
End Namespace
