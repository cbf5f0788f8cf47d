Public Class Form11

    Private Sub ZpětToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZpětToolStripMenuItem.Click
        ' Close does not end this handler, so the overview still opens.
        Me.Close()
        Form2.Show()
    End Sub

    Private Sub Form11_closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.FormClosed
        ' Closing from the title bar also brings back the overview, which is hidden.
        Form2.Show()
    End Sub
End Class
