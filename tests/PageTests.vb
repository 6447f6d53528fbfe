' The pages are the program's default form instances, which Visual Basic keeps per thread, so
' each test opens and disposes its own.
Public Class PageTests
    ''' <summary>
    ''' The program's default form instances; reading a page creates it if absent, and assigning
    ''' Nothing disposes it.
    ''' </summary>
    Private ReadOnly Pages As GTA_V_Cheats___PS3.My.MyProject.MyForms = GTA_V_Cheats___PS3.My.MyProject.Forms

    ''' <summary>
    ''' Subclasses the application only to reach its protected startup members.
    ''' </summary>
    Private Class Start
        Inherits GTA_V_Cheats___PS3.My.MyApplication

        Function CreatePage() As Form
            ' Builds the startup form into MainForm, which the next assert expects to be page
            ' one's default instance.
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    Private Sub DisposePages()
        Pages.Form1 = Nothing
        Pages.Form2 = Nothing
    End Sub

    <Fact>
    Sub StartBuildsPageOneWithItsLabelsAndImages()
        Try
            Dim page = New Start().CreatePage()
            Assert.Same(Pages.Form1, page)
            Assert.Equal("Cheats for the Game-Figure:", Pages.Form1.Label1.Text)
            ' Exact counts, so adding or removing any control or picture on page one breaks these
            ' asserts.
            Assert.Equal(189, page.Controls.Count)
            Dim pictures = page.Controls.OfType(Of PictureBox)().ToList()
            Assert.Equal(167, pictures.Count)
            Assert.All(pictures, Sub(p) Assert.NotNull(p.BackgroundImage))
            Assert.NotNull(page.Icon)
        Finally
            ' Runs even when an assertion fails, so later tests on this thread get fresh pages.
            DisposePages()
        End Try
    End Sub

    <Fact>
    Sub NextPageShowsPageTwoAndHidesPageOne()
        Try
            Pages.Form1.Show()
            ' PerformClick runs the button's click handler as a user click would.
            Pages.Form1.Button1.PerformClick()
            Assert.True(Pages.Form2.Visible)
            Assert.False(Pages.Form1.Visible)
            Assert.Equal(173, Pages.Form2.Controls.Count)
            Assert.Equal("Cheats for Vehicles:", Pages.Form2.Label1.Text)
        Finally
            DisposePages()
        End Try
    End Sub

    <Fact>
    Sub PreviousPageShowsPageOneAgainAndNextPageReusesPageTwo()
        Try
            Pages.Form1.Show()
            Pages.Form1.Button1.PerformClick()
            Dim pageTwo = Pages.Form2
            pageTwo.Button1.PerformClick()
            Assert.True(Pages.Form1.Visible)
            Assert.False(pageTwo.Visible)
            Pages.Form1.Button1.PerformClick()
            ' Page two was only hidden, so the same default instance comes back.
            Assert.Same(pageTwo, Pages.Form2)
            Assert.True(pageTwo.Visible)
        Finally
            DisposePages()
        End Try
    End Sub
End Class
