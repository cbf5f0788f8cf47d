Public Class form9
    Private Sub ZpětToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZpětToolStripMenuItem.Click
        ' Statements after Close still run, so Form2 appears once this window closes.
        Close()
        Form2.Show()
    End Sub

    Private Sub form9_closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.FormClosed
        ' Closing from the title bar also brings back the overview, which is hidden.
        Form2.Show()
    End Sub
End Class
