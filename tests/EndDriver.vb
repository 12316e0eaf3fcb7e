''' <summary>
''' Run as `mono ChequePrintSystem.Tests.exe [PfrmMain|frmPurchaseReport]`: starts the program through
''' StartUp.Main with that argument, as the README's start commands do, writes the type of the window
''' that runs, then leaves it as a user does (frmMain: the Exit item; the others: closing the window).
''' The program's End stops the process with exit code 0; exit code 3 means the start returned.
''' </summary>
Module EndDriver
    Function Main(ByVal args() As String) As Integer
        Dim leave As New Timer With {.Interval = 200, .Enabled = True}
        AddHandler leave.Tick, Sub()
                                   Dim f = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(x) x.Visible)
                                   If f Is Nothing Then Return
                                   leave.Stop()
                                   Console.WriteLine(f.GetType().Name)
                                   If TypeOf f Is frmMain Then DirectCast(f, frmMain).barbtnexit.PerformClick() Else f.Close()
                               End Sub
        StartUp.Main(args)
        Return 3
    End Function
End Module
