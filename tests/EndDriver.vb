''' <summary>
''' Run as `mono ChequePrintSystem.Tests.exe frmMain` or `... PfrmMain`: opens that main window as the
''' start does, then leaves it as a user does (frmMain: the Exit item; PfrmMain: closing the window).
''' The program's End stops the process with exit code 0 before the line after it runs.
''' </summary>
Module EndDriver
    Function Main(ByVal args() As String) As Integer
        StartUp.LoadDetails()
        If args(0) = "frmMain" Then
            Dim f As New frmMain
            f.Show()
            f.barbtnexit.PerformClick()
        Else
            Dim p As New PfrmMain
            p.Show()
            p.Close()
        End If
        Return 3
    End Function
End Module
