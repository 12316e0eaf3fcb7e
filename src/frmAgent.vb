''' <summary>
''' The Create Agent window that the menu opens: an empty window under its menu's caption.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Public Class frmAgent
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub InitializeComponent()
        Me.Text = "Create Agent"
    End Sub
End Class
