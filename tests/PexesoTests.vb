''' <summary>
''' Tests Form21, opened from Form1's third button, where the formula in Label2 should match exactly
''' one of six pictures and each picture click posts a verdict in Label3. Verdicts clicks every
''' picture and collects those verdicts, and the tests compare the counts against the formulas
''' ListBox1 offers.
''' </summary>
<Collection("Forms")>
Public Class PexesoTests

    Private Shared Function OpenPexeso() As Form21
        My.Forms.Form1.Show()
        My.Forms.Form1.Button3.PerformClick()
        Return My.Forms.Form21
    End Function

    ''' <summary>Clicks each of the six pictures and returns the verdict that each gave.</summary>
    Private Shared Function Verdicts(pexeso As Form21) As String()
        ' PictureBox has no PerformClick, so the protected Control.OnClick is called through
        ' reflection. This raises the form's Click handlers as a real click would.
        Dim onClick = GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Dim result As New List(Of String)
        For Each picture In {pexeso.PictureBox1, pexeso.PictureBox2, pexeso.PictureBox3,
                             pexeso.PictureBox4, pexeso.PictureBox5, pexeso.PictureBox6}
            Assert.NotNull(picture.Image)
            onClick.Invoke(picture, {EventArgs.Empty})
            result.Add(pexeso.Label3.Text)
            ' The colour must follow the verdict: LawnGreen for "správně" and HotPink for anything
            ' else.
            Assert.Equal(If(pexeso.Label3.Text = "správně", Color.LawnGreen, Color.HotPink), pexeso.Label3.ForeColor)
        Next
        Return result.ToArray()
    End Function

    <Fact>
    Public Sub DrawnFormulaIsRightOnlyOnItsOwnPicture()
        Dim pexeso = OpenPexeso()
        Assert.True(pexeso.Visible)
        Assert.False(My.Forms.Form1.Visible)

        ' A stale verdict is planted first, so the test can see Button1 clear it while it draws a
        ' formula from ListBox1.
        pexeso.Label3.Text = "špatně"
        pexeso.Button1.PerformClick()
        Assert.Contains(pexeso.Label2.Text, pexeso.ListBox1.Items.Cast(Of String)())
        Assert.Equal("", pexeso.Label3.Text)
        Dim said = Verdicts(pexeso)
        Assert.Equal(1, said.Count(Function(v) v = "správně"))
        Assert.Equal(5, said.Count(Function(v) v = "špatně"))

        pexeso.Button2.PerformClick()
        Assert.True(My.Forms.Form1.Visible)
        Assert.False(pexeso.Visible)
    End Sub

    <Fact>
    Public Sub EveryFormulaBelongsToOnePictureAndNoneBeforeTheFirstDraw()
        Dim pexeso = OpenPexeso()
        Dim owners As New List(Of Integer)
        For Each formula As String In pexeso.ListBox1.Items
            pexeso.Label2.Text = formula
            Dim said = Verdicts(pexeso)
            Assert.Equal(1, said.Count(Function(v) v = "správně"))
            owners.Add(Array.IndexOf(said, "správně"))
        Next
        Assert.Equal(12, owners.Count)
        ' With twelve formulas over six pictures, each picture index from 0 to 5 must own exactly
        ' two.
        Assert.All(Enumerable.Range(0, 6), Sub(p) Assert.Equal(2, owners.Where(Function(o) o = p).Count()))

        ' Label2 is set by hand, so the match is judged from the label text alone, and the
        ' placeholder "-" must be right for no picture.
        pexeso.Label2.Text = "-"
        Assert.DoesNotContain("správně", Verdicts(pexeso))
        pexeso.Button2.PerformClick()
    End Sub
End Class
