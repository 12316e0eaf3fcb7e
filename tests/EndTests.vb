Public Class EndTests
    <Theory>
    <InlineData("frmMain")>
    <InlineData("PfrmMain")>
    Public Sub LeavingTheMainWindowEndsTheProgram(ByVal window As String)
        Dim start As New ProcessStartInfo("mono", """" & GetType(EndDriver).Assembly.Location & """ " & window) With {.UseShellExecute = False}
        Using p = Process.Start(start)
            Assert.True(p.WaitForExit(60000))
            Assert.Equal(0, p.ExitCode)
        End Using
    End Sub
End Class
