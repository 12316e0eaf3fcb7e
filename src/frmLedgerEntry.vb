''' <summary>
''' The Ledger Entry window that the menu (PAYMENT) and Client Information's Deposit (JOURNAL) open:
''' an empty window with the mode in its caption.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Public Class frmLedgerEntry
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub InitializeComponent()
        Me.Text = "Ledger Entry"
    End Sub

    Public Overloads Function ShowDialog(ByVal mode As String) As DialogResult
        Me.Text = "Ledger Entry - " & mode
        Return ShowDialog()
    End Function
End Class
