''' <summary>
''' Opens a modal print preview of a Billing_rpt bound to the given DataSet, optionally using a
''' layout file from the Reports folder, and returns False with the exception message in ErrorMsg on
''' failure.
''' </summary>
Public Class clsBillPrint
    Function Billa4Print(ByVal ds As DataSet, ByRef ErrorMsg As String, ByRef SalesProfile As String) As Boolean
        Try
            Dim rpt As New Billing_rpt
            ' If the layout file is missing, the report keeps its built-in layout instead of
            ' failing.
            If System.IO.File.Exists(M_Details.AppPath & "\Reports\" & SalesProfile) Then
                rpt.LoadLayout(M_Details.AppPath & "\Reports\" & SalesProfile)
            End If
            rpt.DataSource = ds
            rpt.ShowPrintMarginsWarning = False
            Dim tool As New DevExpress.XtraReports.UI.ReportPrintTool(rpt)
            tool.ShowPreviewDialog()
            Return True
        Catch ex As Exception
            ErrorMsg = ex.Message
            Return False
        End Try
    End Function
End Class
