''' <summary>
''' The Cheque Print window that the menu opens: an empty window under its menu's caption.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Public Class frmChequeprint
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub InitializeComponent()
        Me.Text = "Cheque Print"
    End Sub
End Class
