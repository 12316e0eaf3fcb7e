''' <summary>
''' The Ledger Report window that the menu opens: an empty window under its menu's caption.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Public Class frmLedgerReport
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub InitializeComponent()
        Me.Text = "Ledger Report"
    End Sub
End Class
