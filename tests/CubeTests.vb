''' <summary>
''' xUnit tests for Form16, which each test reaches by clicking through Form1 and Form23. They read
''' the edge length shown in Label8 and check how Button1 grades five typed answers (three faces,
''' the surface and the volume). They also check how Button2 draws a new edge and resets, how
''' Button4 fills in results, and where Button3 and Button5 lead. The shared Forms collection keeps
''' these tests from running in parallel with other suites that drive the same default form
''' instances.
''' </summary>
<Collection("Forms")>
Public Class CubeTests

    ''' <summary>
    ''' Goes through the real button handlers instead of showing Form16 directly, so the navigation
    ''' path is exercised on every test.
    ''' </summary>
    Private Function OpenCube() As Form16
        My.Forms.Form1.Show()
        My.Forms.Form1.Button2.PerformClick()
        My.Forms.Form23.Button1.PerformClick()
        Return My.Forms.Form16
    End Function

    <Fact>
    Public Sub RightAnswersTurnGreenAndWrongOnesRedAndZero()
        Dim cube = OpenCube()
        Dim a = CInt(cube.Label8.Text)
        Dim fields = {cube.TextBox1, cube.TextBox2, cube.TextBox3, cube.TextBox4, cube.TextBox5}
        ' With an edge of 3 the expected answers are 9, 9, 9, 54 and 27.
        Dim answers = {a * a, a * a, a * a, 6 * a * a, a * a * a}

        For i = 0 To 4
            ' In the first round the four area fields get exact answers and the volume field is
            ' off by one, for example 28 instead of 27.
            fields(i).Text = CStr(If(i < 4, answers(i), answers(i) + 1))
        Next
        ' A wrong answer is expected to turn red and be replaced by "0", while a right one keeps
        ' its text and turns green.
        cube.Button1.PerformClick()
        For i = 0 To 3
            Assert.Equal(Color.Green, fields(i).ForeColor)
            Assert.Equal(CStr(answers(i)), fields(i).Text)
        Next
        Assert.Equal(Color.Red, cube.TextBox5.ForeColor)
        Assert.Equal("0", cube.TextBox5.Text)

        For i = 0 To 4
            ' The second round swaps which fields are wrong, so every field is checked in both
            ' states.
            fields(i).Text = CStr(If(i < 4, answers(i) + 1, answers(i)))
        Next
        cube.Button1.PerformClick()
        For i = 0 To 3
            Assert.Equal(Color.Red, fields(i).ForeColor)
            Assert.Equal("0", fields(i).Text)
        Next
        Assert.Equal(Color.Green, cube.TextBox5.ForeColor)

        ' Button2 must reset the colour of every answer field to black.
        cube.Button2.PerformClick()
        Assert.All(fields, Sub(f) Assert.Equal(Color.Black, f.ForeColor))
    End Sub

    <Fact>
    Public Sub ResultsShowTheFaceSurfaceAndVolumeOfANewEdge()
        Dim cube = OpenCube()
        ' With 200 draws, an edge outside 1 to 19 is likely to show up if the draw can produce
        ' one. Nothing here checks that the draws differ.
        For draw = 1 To 200
            cube.Button2.PerformClick()
            Dim a = CInt(cube.Label8.Text)
            Assert.InRange(a, 1, 19)
        Next
        Dim edge = CInt(cube.Label8.Text)

        ' The results must come from the current edge. Comparing as Double works because ^ yields
        ' Double and the text is parsed with CDbl.
        cube.Button4.PerformClick()
        Assert.Equal({edge ^ 2, edge ^ 2, edge ^ 2, 6 * edge ^ 2, edge ^ 3},
                     {cube.TextBox6, cube.TextBox7, cube.TextBox8, cube.TextBox9, cube.TextBox10}.Select(Function(t) CDbl(t.Text)))
        cube.Button2.PerformClick()
        ' Drawing a new edge must also clear the shown results.
        Assert.All({cube.TextBox6, cube.TextBox7, cube.TextBox8, cube.TextBox9, cube.TextBox10}, Sub(t) Assert.Equal("", t.Text))
    End Sub

    <Fact>
    Public Sub AnEmptyFieldStopsTheCheckWithAMessage()
        Dim cube = OpenCube()
        Dim a = CInt(cube.Label8.Text)
        cube.TextBox1.Text = CStr(a * a)
        cube.TextBox2.Text = ""
        cube.TextBox3.Text = "1"
        cube.TextBox3.ForeColor = Color.Black
        Dim message As String = Nothing
        ' The error box is modal, so PerformClick blocks until the box closes. This timer still
        ' ticks inside the modal message loop, records the box's caption and closes it, which lets
        ' the click return.
        Dim closer As New Timer With {.Interval = 100}
        AddHandler closer.Tick, Sub()
                                    For Each box As Form In Application.OpenForms
                                        If box.Modal Then
                                            message = box.Text
                                            box.Close()
                                            closer.Stop()
                                            Exit For
                                        End If
                                    Next
                                End Sub
        closer.Start()
        cube.Button1.PerformClick()
        closer.Dispose()

        ' Grading is expected to stop at the empty TextBox2. TextBox1 before it is already green,
        ' while TextBox3 after it keeps its wrong "1" and its black colour.
        Assert.Equal("Chyba", message)
        Assert.Equal(Color.Green, cube.TextBox1.ForeColor)
        Assert.Equal(Color.Black, cube.TextBox3.ForeColor)
        Assert.Equal("1", cube.TextBox3.Text)
    End Sub

    <Fact>
    Public Sub ContinueShowsTheMainMenuAndBackShowsTheCalculations()
        Dim cube = OpenCube()
        Assert.True(cube.Visible)
        Assert.NotNull(cube.PictureBox1.BackgroundImage)
        cube.Button3.PerformClick()
        Assert.True(My.Forms.Form1.Visible)
        Assert.False(cube.Visible)

        ' Form1 is hidden and Form16 is shown again by hand, so Button5 starts from the same state
        ' as Button3 did.
        My.Forms.Form1.Hide()
        cube.Show()
        cube.Button5.PerformClick()
        Assert.True(My.Forms.Form23.Visible)
        Assert.False(cube.Visible)
    End Sub
End Class
