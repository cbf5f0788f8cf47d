''' <summary>
''' A formula-matching quiz: loading fills ListBox1 with twelve formula strings, one volume (V) and
''' one surface (S) formula for each of six shapes. Button1 copies a random entry into Label2, and
''' each of the six picture boxes accepts exactly its shape's two strings, writing the verdict into
''' Label3 in green or pink. The list text and the strings compared in the click handlers must stay
''' identical character for character, because the check is plain string equality. Button2 returns
''' to Form1, and closing this form ends the program.
''' </summary>
Public Class Form21

    Private Sub Form21_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ListBox1.Items.Add("V = π ∙ r² ∙ v")
        ListBox1.Items.Add("S = 2 ∙ π ∙ r ∙ (r+v)")
        ListBox1.Items.Add("V = (a² ∙ v) / 3")
        ListBox1.Items.Add("S = a² + 2(a ∙ stěnová výška)")
        ListBox1.Items.Add("V = 4/3 ∙ π ∙ r³")
        ListBox1.Items.Add("S = 4 ∙ π ∙ r²")
        ListBox1.Items.Add("V = a³")
        ListBox1.Items.Add("S = 6 ∙ a²")
        ListBox1.Items.Add("V = a ∙ b ∙ c")
        ListBox1.Items.Add("S = 2(ab + bc + ca)")
        ListBox1.Items.Add("V = 1/3 ∙ π ∙ r² ∙ v")
        ListBox1.Items.Add("S = π ∙ r (r+s)")
    End Sub

    ''' <summary>
    ''' The answer counts as correct only when Label2 holds one of this picture box's two formulas;
    ''' the other five handlers follow the same pattern.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        If Label2.Text = "V = (a² ∙ v) / 3" Or Label2.Text = "S = a² + 2(a ∙ stěnová výška)" Then
            Label3.Text = "správně"
            Label3.ForeColor = Color.LawnGreen
        Else
            Label3.Text = "špatně"
            Label3.ForeColor = Color.HotPink
        End If
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        If Label2.Text = "V = 4/3 ∙ π ∙ r³" Or Label2.Text = "S = 4 ∙ π ∙ r²" Then
            Label3.Text = "správně"
            Label3.ForeColor = Color.LawnGreen
        Else
            Label3.Text = "špatně"
            Label3.ForeColor = Color.HotPink
        End If
    End Sub

    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        If Label2.Text = "V = a³" Or Label2.Text = "S = 6 ∙ a²" Then
            Label3.Text = "správně"
            Label3.ForeColor = Color.LawnGreen
        Else
            Label3.Text = "špatně"
            Label3.ForeColor = Color.HotPink
        End If
    End Sub

    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
        If Label2.Text = "V = 1/3 ∙ π ∙ r² ∙ v" Or Label2.Text = "S = π ∙ r (r+s)" Then
            Label3.Text = "správně"
            Label3.ForeColor = Color.LawnGreen
        Else
            Label3.Text = "špatně"
            Label3.ForeColor = Color.HotPink
        End If
    End Sub

    Private Sub PictureBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox5.Click
        If Label2.Text = "V = π ∙ r² ∙ v" Or Label2.Text = "S = 2 ∙ π ∙ r ∙ (r+v)" Then
            Label3.Text = "správně"
            Label3.ForeColor = Color.LawnGreen
        Else
            Label3.Text = "špatně"
            Label3.ForeColor = Color.HotPink
        End If
    End Sub

    Private Sub PictureBox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox6.Click
        If Label2.Text = "V = a ∙ b ∙ c" Or Label2.Text = "S = 2(ab + bc + ca)" Then
            Label3.Text = "správně"
            Label3.ForeColor = Color.LawnGreen
        Else
            Label3.Text = "špatně"
            Label3.ForeColor = Color.HotPink
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim i As Integer

        ' Randomize seeds the generator from the system timer, so each run draws a different
        ' sequence.
        Randomize()

        ' Rnd returns a value in [0, 1), so the index falls between 0 and Count − 1; with 12 items
        ' and Rnd = 0.95, 12 × 0.95 = 11.4, and Int gives 11, the last entry.
        i = Int(ListBox1.Items.Count * Rnd())

        Label2.Text = ListBox1.Items.Item(i)
        ' Clearing the verdict marks the new formula as not yet answered.
        Label3.Text = ""

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The form is hidden rather than closed, because closing would raise FormClosed and end
        ' the program.
        Form1.Show()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' End stops the whole application at once, including any forms that are only hidden.
    ''' </summary>
    Private Sub Form21_closed(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.FormClosed
        End
    End Sub
End Class
