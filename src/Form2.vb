''' <summary>
''' Hub whose four buttons each hide it and show one of form9, Form12, Form11 or Form10, while the
''' fifth returns to Form1.
''' </summary>
Public Class Form2

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Hide()
        form9.Show()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Hide()
        Form12.Show()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Hide()
        Form11.Show()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Hide()
        Form10.Show()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Me.Hide()
        Form1.Show()
    End Sub

    ''' <summary>
    ''' End stops the whole application, not just this form, whenever this form closes by any route,
    ''' including the window's close box. Every button must therefore Hide rather than Close, or
    ''' leaving would end the program.
    ''' </summary>
    Private Sub Form2_closed(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.FormClosed
        End
    End Sub
End Class
