''' <summary>
''' The Master window that the menu opens: an empty window under its menu's caption.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Public Class frmItemMaster
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub InitializeComponent()
        Me.Text = "Master"
    End Sub
End Class
