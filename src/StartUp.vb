''' <summary>
''' The start: fills M_Details and _companyInfo from the program's folder and My.Settings, then runs
''' frmMain, or the window named by the first argument (PfrmMain or frmPurchaseReport).
''' </summary>
Module StartUp
    ''' <summary>
    ''' Shared connection details. Request URLs are built by appending text such as "AjaxRequest=9"
    ''' straight onto LinkAjaxRequest, so the setting must end where a query parameter can follow.
    ''' </summary>
    Public Class M_Details
        Public Shared AppPath As String
        Public Shared SoftwareVersion As String
        Public Shared LinkAjaxRequest As String
        Public Shared LinkPurRequest As String
    End Class
    ''' <summary>
    ''' The client screen copies ComId and LocId into each client record it saves, whether new or
    ''' updated.
    ''' </summary>
    Public Class _companyInfo
        Public Shared ComId As Integer
        Public Shared CompanyName As String
        Public Shared LocId As Integer
        Public Shared LocationName As String
        Public Shared UserId As Integer
        Public Shared UserName As String
    End Class

    Sub Main(ByVal args() As String)
        ' This must run before any window is created, because forms build their request URLs from
        ' these shared fields.
        LoadDetails()
        Application.EnableVisualStyles()
        ' With no argument, or any argument other than the two names below, the main window runs.
        Select Case If(args.Length > 0, args(0), "")
            Case "PfrmMain"
                Application.Run(PfrmMain)
            Case "frmPurchaseReport"
                Application.Run(frmPurchaseReport)
            Case Else
                Application.Run(frmMain)
        End Select
    End Sub

    Public Sub LoadDetails()
        M_Details.AppPath = Application.StartupPath
        M_Details.SoftwareVersion = Application.ProductVersion
        M_Details.LinkAjaxRequest = My.Settings.LinkAjaxRequest
        M_Details.LinkPurRequest = My.Settings.LinkPurRequest
        _companyInfo.ComId = My.Settings.ComId
        _companyInfo.CompanyName = My.Settings.CompanyName
        _companyInfo.LocId = My.Settings.LocId
        _companyInfo.LocationName = My.Settings.LocationName
        _companyInfo.UserId = My.Settings.UserId
        _companyInfo.UserName = My.Settings.UserName
    End Sub
End Module
