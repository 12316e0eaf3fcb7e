' Stand-in for the DevExpress library: XtraForm is a plain Windows Forms form.
Namespace DevExpress.XtraEditors
    Public Class XtraForm
        Inherits System.Windows.Forms.Form
    End Class
End Namespace
