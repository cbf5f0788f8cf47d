''' <summary>
''' Main menu that moves between forms through their default instances. Three buttons hide this menu
''' and show Form2, Form23 or Form21, while the fourth opens Form22 beside it.
''' </summary>
Public Class Form1

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Hide()
        Form2.Show()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Hide()
        Form23.Show()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Hide()
        Form21.Show()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Nothing is hidden here, so the menu stays visible next to Form22, as the menu tests
        ' check.
        Form22.Show()
    End Sub
End Class
