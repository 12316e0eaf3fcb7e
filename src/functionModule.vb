Imports System.IO
Imports System.Net
''' <summary>
''' The purchase members: the rows chosen for payment, the payee list and the purchase requests.
''' </summary>
Module functionModule
    ''' <summary>
    ''' Filled by Do The Payment in the purchase report: the chosen rows, the cheque mode flag and
    ''' the chosen pay mode's index as text.
    ''' </summary>
    Public Structure _PurchaseChequeData
        Public Shared PurchasePaymentTable As New DataTable
        Public Shared PurchaseChequeMode As Boolean
        Public Shared PaymentModeSelection As String

        Private _instanceMember As Byte
    End Structure

    Public Structure ChqJson
        Public Shared PayeeTable As New DataTable

        Private _instanceMember As Byte
    End Structure

    Public Function getPayeeInfo() As Boolean
        Return _JsonTable(M_Details.LinkPurRequest & "PurRequest=20", ChqJson.PayeeTable)
    End Function

    ''' <summary>
    ''' Saves the purchase's status: Pending, Approved or Completed.
    ''' </summary>
    Public Function _UpdatePenAppCom(ByVal trno As String, ByVal status As String) As Boolean
        Return _JsonSend(M_Details.LinkPurRequest & "PurRequest=17&pim_id=" & trno & "&status=" & status)
    End Function

    ''' <summary>
    ''' Saves the purchase's pay mode: Cash, Cheque or Bank In.
    ''' </summary>
    Public Function _UpdatePurchasePaymodeStatus(ByVal trno As String, ByVal mode As String) As Boolean
        Return _JsonSend(M_Details.LinkPurRequest & "PurRequest=18&pim_id=" & trno & "&pim_pay_type=" & mode)
    End Function

    ''' <summary>
    ''' Downloads link into the program's Downloads folder as fileName; True on success.
    ''' </summary>
    Public Function DownloadFiles(ByVal fileName As String, ByVal link As String) As Boolean
        Try
            Directory.CreateDirectory(M_Details.AppPath & "\Downloads")
            Dim webClientData As New WebClient
            webClientData.DownloadFile(link, M_Details.AppPath & "\Downloads\" & fileName)
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    Public Sub _DateConversionyyyymmdd(ByVal dateValue As Date, ByRef dateText As String)
        dateText = dateValue.ToString("yyyy-MM-dd")
    End Sub
End Module
