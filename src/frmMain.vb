' Main window of a DevExpress bar-based application. The constructor fills the status bar from the
' shared `_companyInfo` and `M_Details` values, and Load puts the company name in the title. Each
' bar button opens another form. All of those forms open modally except `PosSales`. Every handler
' catches exceptions and takes no action on them.
Imports DevExpress.XtraBars

Public Class frmMain

    ''' <summary>
    ''' The status bar is filled after `InitializeComponent`, because the bar items it writes to are
    ''' created there.
    ''' </summary>
    Sub New()
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        Call _loadStatusBar()
    End Sub
    Private Sub frmMain_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            Dispose()
        Catch ex As Exception

        End Try
    End Sub
#Region "Private Event"

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            ' The window title shows only the company name, while the status bar also shows its
            ' id.
            Me.Text = _companyInfo.CompanyName
        Catch ex As Exception

        End Try
    End Sub
    Private Sub _loadStatusBar()
        Try
            barstaver.Caption = M_Details.SoftwareVersion
            ' Each caption is an id and a name joined by a hyphen, so id 5 with name Main shows as
            ' 5-Main.
            barstacompany.Caption = _companyInfo.ComId & "-" & _companyInfo.CompanyName
            barstalocation.Caption = _companyInfo.LocId & "-" & _companyInfo.LocationName
            barstauser.Caption = _companyInfo.UserId & "-" & _companyInfo.UserName
            ' `Date.Now` becomes text in the current culture's format. It is read once during
            ' construction and is not refreshed afterwards.
            barstabusinessdate.Caption = Date.Now
        Catch ex As Exception

        End Try

    End Sub
    Private Sub barbtnexit_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barbtnexit.ItemClick
        ' `End` stops the process at once and runs no further Visual Basic code, including
        ' `FormClosing` or `Dispose`.
        Try
            End
        Catch ex As Exception

        End Try
    End Sub
    Private Sub barbtnusermaster_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barbtnusermaster.ItemClick
        Try
            ' Using the class name here goes through the Visual Basic default form instance.
            ' `ShowDialog` blocks the main window until that form closes.
            frmUserMaster.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub barbtnnewclient_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barbtnnewclient.ItemClick
        Try
            frmClientData.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub barbtnmenu_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barbtnmenu.ItemClick
        Try
            frmInsurance.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub barbtnledgerentry_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barbtnledgerentry.ItemClick
        Try
            frmLedgerEntry.ShowDialog("PAYMENT")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnPrintDesign_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrintDesign.ItemClick
        Try
            frmreportdesign.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub barbtnledgerreport_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barbtnledgerreport.ItemClick
        Try
            frmLedgerReport.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub barbtninvoice_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles barbtninvoice.ItemClick
        Try
            ' `Show` is modeless, so the main menu stays usable while the sales window is open.
            PosSales.Show()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub barbtnagent_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barbtnagent.ItemClick
        Try
            frmAgent.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub barbtnagentwise_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barbtnagentwise.ItemClick
        Try
            frmAgentReport.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub
#End Region

End Class
