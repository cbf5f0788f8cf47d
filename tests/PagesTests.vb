''' <summary>
''' Checks that each of Form2's four buttons opens a page titled with that button's caption and
''' holding a picture, and that the page can go back to Form2.
''' </summary>
<Collection("Forms")>
Public Class PagesTests

    <Fact>
    Public Sub EachSolidOpensItsPictureAndGoesBackToTheOverview()
        Dim overview = My.Forms.Form2
        Dim buttons = {overview.Button1, overview.Button2, overview.Button3, overview.Button4}
        Dim pages As Func(Of Form)() = {Function() My.Forms.form9, Function() My.Forms.Form12,
                                        Function() My.Forms.Form11, Function() My.Forms.Form10}
        For i = 0 To 3
            overview.Show()
            buttons(i).PerformClick()
            Dim page = pages(i)()
            Assert.True(page.Visible)
            Assert.False(overview.Visible)
            Assert.Equal(buttons(i).Text, page.Text)
            Assert.NotNull(CType(page.Controls("PictureBox1"), PictureBox).Image)

            ' The page's menu item is expected to dispose the page. The next click then creates a
            ' fresh default instance, which is closed directly to check that Form2 reappears that
            ' way too.
            page.MainMenuStrip.Items("ZpětToolStripMenuItem").PerformClick()
            Assert.True(page.IsDisposed)
            Assert.True(overview.Visible)

            buttons(i).PerformClick()
            pages(i)().Close()
            Assert.True(overview.Visible)
        Next
    End Sub
End Class
