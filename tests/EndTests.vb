''' <summary>
''' Each case runs this test assembly under mono in its own process, with EndDriver as the entry
''' point, so the program's End stops only that process. The test reads all printed output, allows
''' one minute for exit, then compares the printed window name and the exit code. An empty argument
''' must run frmMain, and 3 for frmPurchaseReport means the start returned without End.
''' </summary>
Public Class EndTests
    <Theory>
    <InlineData("", "frmMain", 0)>
    <InlineData("PfrmMain", "PfrmMain", 0)>
    <InlineData("frmPurchaseReport", "frmPurchaseReport", 3)>
    Public Sub StartRunsTheNamedWindowAndLeavingItEndsTheProgram(ByVal argument As String, ByVal window As String, ByVal exitCode As Integer)
        Dim start As New ProcessStartInfo("mono", """" & GetType(EndDriver).Assembly.Location & """ " & argument) With {.UseShellExecute = False, .RedirectStandardOutput = True}
        Using p = Process.Start(start)
            Dim shown = p.StandardOutput.ReadToEnd()
            Assert.True(p.WaitForExit(60000))
            Assert.Equal(window, shown.Trim())
            Assert.Equal(exitCode, p.ExitCode)
        End Using
    End Sub
End Class
