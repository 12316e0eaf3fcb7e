Public Class MainWindowTests
    <Fact>
    Public Sub StartShowsCompanyInTitleAndStatusBar()
        StartUp.LoadDetails()
        Using f As New frmMain
            f.Show()
            Assert.Equal("Demo Company", f.Text)
            Assert.Equal("1-Demo Company", f.barstacompany.Caption)
            Assert.Equal("1-Main Branch", f.barstalocation.Caption)
            Assert.Equal("1-admin", f.barstauser.Caption)
            Assert.Equal(M_Details.SoftwareVersion, f.barstaver.Caption)
            Assert.Equal(Date.Today, CDate(f.barstabusinessdate.Caption).Date)
        End Using
    End Sub
End Class
