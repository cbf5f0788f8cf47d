''' <summary>
''' Two-button menu where one button hides it and shows Form16 and the other returns to Form1.
''' Closing it any other way ends the application through End.
''' </summary>
Public Class Form23

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Hide()
        Form16.Show()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Hide()
        Form1.Show()
    End Sub

    Private Sub Form23_closed(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.FormClosed
        End
    End Sub
End Class
