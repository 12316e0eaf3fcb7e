''' <summary>
''' The pay-mode dialog of Do The Payment: OK or Cancel closes it with that DialogResult, and the
''' caller reads RadioGroup1.SelectedIndex (0 Cash, 1 Cheque, 2 Bank In).
''' </summary>
Public Class frmdothepayment
    ''' <summary>
    ''' Shows the dialog with the pay mode of that index selected.
    ''' </summary>
    Public Overloads Function ShowDialog(ByVal mode As Integer) As DialogResult
        RadioGroup1.SelectedIndex = mode
        Return ShowDialog()
    End Function
End Class
