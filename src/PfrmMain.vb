' Main window that works as a launcher: each label or ribbon-bar click opens another form, and on
' load it fills the status bar with version, company, location and user details. Most screens open
' modally with ShowDialog. The report designer opens modelessly with Show. Closing this window
' stops the whole application.
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid
Imports System.Data.OleDb
Public Class PfrmMain

    Private Sub lblbtnsettings_Click(sender As Object, e As EventArgs) Handles lblbtnsettings.Click
        Try
        Catch ex As Exception

        End Try
    End Sub

    Private Sub lblbtnMaster_Click(sender As Object, e As EventArgs) Handles lblbtnMaster.Click
        Try
            ' ShowDialog blocks input to this window until the item master is closed.
            frmItemMaster.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub lblbtnmagazine_Click(sender As Object, e As EventArgs) Handles lblbtnmagazine.Click
        Try
            frmmagazine.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub lblbtnareaemp_Click(sender As Object, e As EventArgs) Handles lblbtnareaemp.Click
        Try
            frmAreaMaster.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub lblbtngenerateinvoice_Click(sender As Object, e As EventArgs) Handles lblbtngenerateinvoice.Click
        Try
            frmSales.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub _loadStatusBar()
        Try
            ' Each later caption joins an ID and a name with a hyphen, so ComId 3 and CompanyName
            ' "North" show as "3-North".
            BarStaticItem1.Caption = M_Details.SoftwareVersion

            BarStaticItem2.Caption = _companyInfo.ComId & "-" & _companyInfo.CompanyName
            BarStaticItem3.Caption = _companyInfo.LocId & "-" & _companyInfo.LocationName
            BarStaticItem4.Caption = _companyInfo.UserId & "-" & _companyInfo.UserName
            ' The time is taken once at load and turned into text in the current culture's format,
            ' so it is not refreshed afterwards.
            BarStaticItem5.Caption = DateTime.Now
        Catch ex As Exception

        End Try
    End Sub

    Private Sub PfrmMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The End statement halts the process immediately, taking every other open form down with
        ' it.
        Try
            End
        Catch ex As Exception
        End Try
    End Sub

    Private Sub PfrmMain_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            _loadStatusBar()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub barprepdesign_ItemClick(sender As Object, e As ItemClickEventArgs) Handles barprepdesign.ItemClick
        Try
            ' Show rather than ShowDialog keeps the designer non-modal, so the main window stays
            ' usable beside it.
            frmreportdesign.Show()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub barbtnuser_ItemClick(sender As Object, e As ItemClickEventArgs) Handles barbtnuser.ItemClick
        Try
            frmUserMaster.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub barbtnchequeprint_ItemClick(sender As Object, e As ItemClickEventArgs) Handles barbtnchequeprint.ItemClick
        Try
            frmChequeprint.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub
End Class
