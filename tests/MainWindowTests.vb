''' <summary>
''' Checks that once StartUp.LoadDetails has run, a shown frmMain puts the company in its title and
''' the company, branch, user, version and today's business date in its status bar items, and that
''' the assembly's informational version is "1.0.0".
''' </summary>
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
            ' What Application.ProductVersion reads when the program runs.
            Assert.Equal("1.0.0", GetType(frmMain).Assembly.GetCustomAttributes(GetType(Reflection.AssemblyInformationalVersionAttribute), False).Cast(Of Reflection.AssemblyInformationalVersionAttribute)().Single().InformationalVersion)
            ' CDate parses the caption with the current culture, and .Date drops any time of day
            ' the caption may carry.
            Assert.Equal(Date.Today, CDate(f.barstabusinessdate.Caption).Date)
        End Using
    End Sub
End Class
