' End ends the process that runs it, so each page is closed in a child process: this test
' assembly run as a program, whose Main returns NotEnded only if closing the page did not end it.
Public Class CloseTests
    Private Const NotEnded As Integer = 3

    Shared Function Main(args As String()) As Integer
        Dim pages = GTA_V_Cheats___PS3.My.MyProject.Forms
        Dim page As Form = If(args(0) = "Form1", CType(pages.Form1, Form), pages.Form2)
        page.Show()
        page.Close()
        Return NotEnded
    End Function

    <Theory>
    <InlineData("Form1")>
    <InlineData("Form2")>
    Sub ClosingAPageEndsTheProgram(page As String)
        ' xunit runs a shadow copy; CodeBase names the built file, beside the program it references.
        Dim self = New Uri(GetType(CloseTests).Assembly.CodeBase).LocalPath
        Using child = Process.Start(New ProcessStartInfo("mono", """" & self & """ " & page) With {.UseShellExecute = False})
            Assert.True(child.WaitForExit(60000))
            Assert.Equal(0, child.ExitCode)
        End Using
    End Sub
End Class
