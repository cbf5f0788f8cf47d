''' <summary>
''' Tests that the main menu's buttons reach Form2, Form23 and Form22, and that the first two lead
''' back to Form1. Visibility is checked after each click to confirm that forms are hidden, not
''' closed.
''' </summary>
<Collection("Forms")>
Public Class MenuTests

    <Fact>
    Public Sub OverviewOpensFromTheMainMenuAndReturnsToIt()
        My.Forms.Form1.Show()
        My.Forms.Form1.Button1.PerformClick()
        Assert.True(My.Forms.Form2.Visible)
        Assert.False(My.Forms.Form1.Visible)

        My.Forms.Form2.Button5.PerformClick()
        Assert.True(My.Forms.Form1.Visible)
        Assert.False(My.Forms.Form2.Visible)
    End Sub

    <Fact>
    Public Sub CalculationsOpenFromTheMainMenuAndReturnToIt()
        My.Forms.Form1.Show()
        My.Forms.Form1.Button2.PerformClick()
        Assert.True(My.Forms.Form23.Visible)
        Assert.False(My.Forms.Form1.Visible)

        My.Forms.Form23.Button2.PerformClick()
        Assert.True(My.Forms.Form1.Visible)
        Assert.False(My.Forms.Form23.Visible)
    End Sub

    <Fact>
    Public Sub AboutBoxShowsItsTextBesideTheMainMenu()
        My.Forms.Form1.Show()
        ' Form22 opens alongside Form1, so the test closes it itself and leaves no extra window
        ' for later tests in the collection.
        My.Forms.Form1.Button4.PerformClick()
        Assert.True(My.Forms.Form22.Visible)
        Assert.True(My.Forms.Form1.Visible)
        Assert.Contains("pexes", My.Forms.Form22.Label1.Text)
        My.Forms.Form22.Close()
    End Sub
End Class
