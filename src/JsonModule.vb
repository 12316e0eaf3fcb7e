Imports System.IO
Imports System.Net
Imports DevExpress.XtraEditors
Imports Newtonsoft.Json.Linq
''' <summary>
''' The request helpers the screens share, and the client, agent and insurer lists of Client
''' Information.
''' </summary>
Module JsonModule
    Public Structure _JsonData
        Public Shared ClientTable As New DataTable
        Public Shared AgentTable As New DataTable
        Public Shared InsuranceTable As New DataTable

        Private _instanceMember As Byte
    End Structure

    ''' <summary>
    ''' Sends the request as a GET and returns True when the answer's Success is true. errMsg gets
    ''' the answer's Message, or the error's message when the request fails.
    ''' </summary>
    Public Function _JsonSend(ByVal url As String, Optional ByRef errMsg As String = "") As Boolean
        Try
            ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12
            Dim webClientData As New WebClient
            Dim results = JObject.Parse(webClientData.DownloadString(url))
            errMsg = results("Message").ToString()
            Return results("Success").ToString() = "True"
        Catch ex As Exception
            errMsg = ex.Message
            XtraMessageBox.Show(ex.Message, "Msg", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End Try
    End Function

    Public Function _JsonSendWithErrMsg(ByVal url As String, ByRef errMsg As String) As Boolean
        Return _JsonSend(url, errMsg)
    End Function

    Public Function _JsonSendChq(ByVal url As String) As Boolean
        Return _JsonSend(url)
    End Function

    ''' <summary>
    ''' Puts the answer's Data rows into table when the answer's Success is true; returns that
    ''' success.
    ''' </summary>
    Public Function _JsonTable(ByVal url As String, ByRef table As DataTable) As Boolean
        Try
            ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12
            Dim webClientData As New WebClient
            Dim results = JObject.Parse(webClientData.DownloadString(url))
            If results("Success").ToString() <> "True" Then
                Return False
            End If
            table = results("Data").ToObject(Of DataTable)
            Return True
        Catch ex As Exception
            XtraMessageBox.Show(ex.Message, "Msg", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End Try
    End Function

    Public Function getClientInfo() As Boolean
        Return _JsonTable(M_Details.LinkAjaxRequest & "AjaxRequest=9", _JsonData.ClientTable)
    End Function

    Public Function getAgentInfo() As Boolean
        Return _JsonTable(M_Details.LinkAjaxRequest & "AjaxRequest=11", _JsonData.AgentTable)
    End Function

    Public Function getInsuranceInfo() As Boolean
        Return _JsonTable(M_Details.LinkAjaxRequest & "AjaxRequest=12", _JsonData.InsuranceTable)
    End Function

    ''' <summary>
    ''' Posts the bytes of the file at filePath, stored on the server in the client's folder under
    ''' fileName; True when the answer's Success is true.
    ''' </summary>
    Public Function _UploadDcoument(ByVal clientId As String, ByVal fileTitle As String, ByVal fileName As String, ByVal filePath As String) As Boolean
        Try
            ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12
            Dim webClientData As New WebClient
            Dim answer = webClientData.UploadData(M_Details.LinkAjaxRequest & "SalesRequest=13&id=" & clientId & "&title=" & Uri.EscapeDataString(fileTitle) & "&filename=" & Uri.EscapeDataString(fileName), File.ReadAllBytes(filePath))
            Dim results = JObject.Parse(System.Text.Encoding.UTF8.GetString(answer))
            Return results("Success").ToString() = "True"
        Catch ex As Exception
            XtraMessageBox.Show(ex.Message, "Msg", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' The dates as the server's date text (yyyy-MM-dd).
    ''' </summary>
    Public Sub _DateConversion(ByVal fromDate As Date, ByVal toDate As Date, ByRef fromText As String, Optional ByRef toText As String = "")
        fromText = fromDate.ToString("yyyy-MM-dd")
        toText = toDate.ToString("yyyy-MM-dd")
    End Sub
End Module
