''' <summary>
''' Shows a Form_Version and pumps pending messages so it becomes visible. It then checks the
''' picture box image, the form icon and the 閉じる caption on BT_Close, clicks that button and expects
''' the form disposed.
''' </summary>
Public Class Form_VersionTest
    <Fact>
    Public Sub OpensWithItsArtAndClosesOnTheCloseButton()
        Dim form As New Form_Version()
        form.Show()
        Application.DoEvents()
        Assert.True(form.Visible)
        Assert.NotNull(CType(form.Controls.Find("PictureBox1", False)(0), PictureBox).Image)
        Assert.NotNull(form.Icon)
        Dim closeButton As Button = CType(form.Controls.Find("BT_Close", False)(0), Button)
        Assert.Equal("閉じる", closeButton.Text)
        closeButton.PerformClick()
        Application.DoEvents()
        Assert.True(form.IsDisposed)
    End Sub
End Class
