''' <summary>
''' Runs a cube exercise: a random whole edge length is shown, the user types three face areas, the
''' surface and the volume, and Button1 marks each entry green or red against values recomputed from
''' the edge. Button4 reveals the correct values, Button2 draws a new edge and resets, and the
''' shared field a links these handlers.
''' </summary>
Public Class Form16
    Dim a As Single
    Dim modra, modraZadano As Single
    Dim zluta, zlutaZadano As Single
    Dim oranzova, oranzovaZadano As Single
    Dim povrch, povrchZadano As Single
    Dim objem, objemZadano As Single
    Private Sub Form16_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Int(Rnd() * 19) yields 0 to 18, so a is a whole number from 1 to 19.
        a = Int(Rnd() * 19) + 1
        Label8.Text = a
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        a = Int(Rnd() * 19) + 1
        Label8.Text = a
        ' Clears the previous verdicts and results, which belong to the old edge.
        TextBox1.ForeColor = Color.Black
        TextBox2.ForeColor = Color.Black
        TextBox3.ForeColor = Color.Black
        TextBox4.ForeColor = Color.Black
        TextBox5.ForeColor = Color.Black
        TextBox6.Text = ""
        TextBox7.Text = ""
        TextBox8.Text = ""
        TextBox9.Text = ""
        TextBox10.Text = ""
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Try
            modra = a * a
            ' CSng throws on empty or non-numeric text and jumps to the Catch, so boxes already
            ' checked keep their colour and later ones stay unchecked.
            modraZadano = CSng(TextBox1.Text)
            ' Exact Single equality is reliable here because every target is a whole number no
            ' larger than 6859 (19 cubed). A wrong entry is overwritten with 0.
            If modraZadano = modra Then
                TextBox1.ForeColor = Color.Green
            Else
                TextBox1.ForeColor = Color.Red
                TextBox1.Text = "0"
            End If

            zluta = a * a
            zlutaZadano = CSng(TextBox2.Text)
            If zlutaZadano = zluta Then
                TextBox2.ForeColor = Color.Green
            Else
                TextBox2.ForeColor = Color.Red
                TextBox2.Text = "0"
            End If

            oranzova = a * a
            oranzovaZadano = CSng(TextBox3.Text)
            If oranzovaZadano = oranzova Then
                TextBox3.ForeColor = Color.Green
            Else
                TextBox3.ForeColor = Color.Red
                TextBox3.Text = "0"
            End If

            ' With a = 3 the surface is 6 * 9 = 54 and the volume 27.
            povrch = 6 * a * a
            povrchZadano = CSng(TextBox4.Text)
            If povrchZadano = povrch Then
                TextBox4.ForeColor = Color.Green
            Else
                TextBox4.ForeColor = Color.Red
                TextBox4.Text = "0"
            End If

            objem = a * a * a
            objemZadano = CSng(TextBox5.Text)
            If objemZadano = objem Then
                TextBox5.ForeColor = Color.Green
            Else
                TextBox5.ForeColor = Color.Red
                TextBox5.Text = "0"
            End If
        Catch
            MsgBox("Doplňte číslo", , "Chyba")
        End Try
    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        Me.Hide()
        Form1.Show()
    End Sub

    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click
        Me.Hide()
        Form23.Show()
    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        ' Recomputes from a, so it works even if Button1 was never pressed.
        modra = a * a
        TextBox6.Text = modra

        zluta = a * a
        TextBox7.Text = zluta

        oranzova = a * a
        TextBox8.Text = oranzova

        povrch = 6 * a * a
        TextBox9.Text = povrch

        objem = a * a * a
        TextBox10.Text = objem
    End Sub

    ''' <summary>
    ''' End stops the whole application, including forms hidden by the navigation buttons.
    ''' </summary>
    Private Sub Form16_closed(sender As System.Object, e As System.EventArgs) Handles MyBase.FormClosed
        End
    End Sub
End Class
