''' <summary>
''' The picture is wider than the window, so AutoScroll provides scrolling.
''' </summary>
Public Class Form12

    Private Sub ZpětToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZpětToolStripMenuItem.Click
        Me.Close()
        Form2.Show()
    End Sub

    Private Sub Form12_closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.FormClosed
        ' Closing from the title bar also brings back the overview, which is hidden.
        Form2.Show()
    End Sub
End Class
