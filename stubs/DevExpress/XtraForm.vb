' Stand-in for the DevExpress library: XtraForm is a plain Windows Forms form.
Namespace DevExpress.XtraEditors
    Public Class XtraForm
        Inherits System.Windows.Forms.Form

        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel

        Protected Overrides Sub OnLoad(e As System.EventArgs)
            If Appearance.Options.UseBackColor Then BackColor = Appearance.BackColor
            MyBase.OnLoad(e)
        End Sub
    End Class
End Namespace
