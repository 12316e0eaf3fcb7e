''' <summary>
''' The Generate Invoice window that the menu opens: an empty window under its menu's caption.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Public Class frmSales
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub InitializeComponent()
        Me.Text = "Generate Invoice"
    End Sub
End Class
