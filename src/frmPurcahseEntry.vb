' Captures a purchase record and posts it as JSON to a web service, either as a new entry or as an
' update. ShowDialogPurchase fills the fields and sets the button to Update before the modal form
' loads; a form opened directly is cleared by Load, and Load also binds the payee lookup. The
' button caption then decides which request btnsave_Click sends through _Json.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports System.Data.SqlClient
Imports System.IO
Imports System.Net

Public Class frmPurcahseEntry
    ''' <summary>
    ''' Only ShowDialogPurchase sets this; while it is False, Load calls clear.
    ''' </summary>
    Dim EditModes As Boolean
    Public Sub ShowDialogPurchase(ByVal EditMode As String, ByRef Data As PurchaseEntry)
        Try

            txtamount.EditValue = Data.pim_pur_amt
            txtinvoicedate.Text = Data.pim_inv_date
            txtpurchasedate.Text = Data.pim_rec_date
            txtinvoiceno.Text = Data.pim_pur_invno
            txtremarks.Text = Data.pim_pur_notes
            txttransno.Text = Data.pim_id
            txtpayee.EditValue = Data.pim_sup_id
            ' The String is converted to Boolean here. Text other than values such as "True" or
            ' "False" throws, and the Catch shows it before the form opens. With "False", Load
            ' later runs clear, which empties these fields and puts the button back to Save.
            EditModes = EditMode

            btnsave.Text = "Update"
            Me.Text = "PurchaseEntry-EditMode"

            ' Load runs inside ShowDialog, after the fields above are filled, so in edit mode they
            ' keep their values.
            Me.ShowDialog()
        Catch ex As Exception
            XtraMessageBox.Show(ex.Message, "Chq", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Resets to zero amount and today's dates and returns the button to Save mode. The payee
    ''' selection is left as it is.
    ''' </summary>
    Private Sub clear()
        Try

            txtamount.EditValue = 0.00
            txtinvoicedate.Text = DateTime.Now.ToString("dd-MM-yyyy")
            txtpurchasedate.Text = DateTime.Now.ToString("dd-MM-yyyy")
            txtinvoiceno.Text = ""
            txtremarks.Text = ""
            txttransno.Text = ""

            btnsave.Text = "Save"

        Catch ex As Exception

        End Try
    End Sub
    Private Sub frmPurcahseEntry_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

            If EditModes = False Then
                clear()
            End If

            getPayeeInfo()
            txtpayee.Properties.DataSource = Nothing
            ' Any error while loading payees is swallowed, with no message shown.
            txtpayee.Properties.DataSource = ChqJson.PayeeTable
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnsave_Click(sender As Object, e As EventArgs) Handles btnsave.Click
        Try

            Dim supp As String = txtpayee.Text
            ' If no amount is entered, EditValue may be Nothing. ToString then throws, and the
            ' outer Catch shows the error.
            Dim amt As String = txtamount.EditValue.ToString
            Dim dt As String = txtinvoicedate.Text
            Dim message As String = String.Format("Supplier: {0}{3}Amount: {1}{3}Date: {2}{3}{3}Do you want to continue?", supp, amt, dt, vbNewLine)
            Dim xSave = XtraMessageBox.Show(message, "Confirm Save/Update", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If xSave = DialogResult.No Then
                Exit Sub
            End If

            ' After a successful Save, clear keeps the caption "Save", so the Update block below
            ' is skipped and the entry is not posted twice.
            If btnsave.Text = "Save" Then

                Dim Invoicedate As String = ""
                ' CDate reads the editor's date value, written in the current culture, not its
                ' day-first text. An empty or unreadable date throws into the Catch, which shows
                ' it, and nothing is sent.
                _DateConversionyyyymmdd(CDate(txtinvoicedate.EditValue.ToString), Invoicedate)

                Dim PuchaseDate As String = ""
                _DateConversionyyyymmdd(CDate(txtpurchasedate.EditValue.ToString), PuchaseDate)

                Dim Data As PurchaseEntry = New PurchaseEntry()
                Data.pim_inv_date = Invoicedate
                Data.pim_rec_date = PuchaseDate
                Data.pim_pur_invno = txtinvoiceno.Text
                Data.pim_sup_id = txtpayee.EditValue
                ' New entries and updates are both sent with status Pending.
                Data.pim_pur_status = "Pending"
                Data.pim_pur_userid = _companyInfo.UserId
                Data.pim_pur_amt = txtamount.EditValue
                Data.pim_pur_notes = txtremarks.Text
                Data.BranchComId = _companyInfo.ComId
                Data.BranchLocId = _companyInfo.LocId

                Dim adatajson As String
                adatajson = JsonConvert.SerializeObject(Data)

                'Json(URL, Method, JSON STRING)
                If _Json(M_Details.LinkPurRequest + "PurRequest=12", "POST", adatajson) = True Then
                    XtraMessageBox.Show("Purchase Saved", "Chq", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    clear()
                End If

            End If

            If btnsave.Text = "Update" Then
                Dim Invoicedate As String = ""
                _DateConversionyyyymmdd(CDate(txtinvoicedate.EditValue.ToString), Invoicedate)

                Dim PuchaseDate As String = ""
                _DateConversionyyyymmdd(CDate(txtpurchasedate.EditValue.ToString), PuchaseDate)

                Dim Data As PurchaseEntry = New PurchaseEntry()
                ' Both dates were already converted, so a bad date is reported even when no
                ' transaction number is present.
                If String.IsNullOrEmpty(txttransno.Text) Then
                    XtraMessageBox.Show("Update Canceled, Select Trno", "Chq", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Exit Sub
                End If

                Data.pim_id = txttransno.Text
                Data.pim_inv_date = Invoicedate
                Data.pim_rec_date = PuchaseDate
                Data.pim_pur_invno = txtinvoiceno.Text
                Data.pim_sup_id = txtpayee.EditValue
                Data.pim_pur_status = "Pending"
                Data.pim_pur_userid = _companyInfo.UserId
                Data.pim_pur_amt = txtamount.EditValue
                Data.pim_pur_notes = txtremarks.Text
                Data.BranchComId = _companyInfo.ComId
                Data.BranchLocId = _companyInfo.LocId

                Dim adatajson As String
                adatajson = JsonConvert.SerializeObject(Data)

                'Json(URL, Method, JSON STRING)
                If _Json(M_Details.LinkPurRequest + "PurRequest=13", "POST", adatajson) = True Then
                    XtraMessageBox.Show("Purchase Saved", "Chq", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    ' clear empties txttransno and sets the caption to Save, so the next click
                    ' creates a new entry.
                    clear()
                End If

            End If

        Catch ex As Exception
            XtraMessageBox.Show(ex.Message, "Chq", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Has no declared return type, so it returns Object: True or False from the response's Success
    ''' field, or the string "ERROR" after an exception it has already shown.
    ''' </summary>
    Function _Json(ByVal url As String, ByVal method As String, ByVal data As String)
        Try
            Dim request As WebRequest = WebRequest.Create(url)
            Dim byteArray() As Byte = System.Text.Encoding.UTF8.GetBytes(data)
            request.ContentType = "application/json"
            request.Method = method
            ' The length is the UTF-8 byte count, not the character count.
            request.ContentLength = byteArray.Length
            Dim dataStream As Stream = request.GetRequestStream()
            dataStream.Write(byteArray, 0, byteArray.Length)
            dataStream.Close()
            ' A non-success HTTP status makes GetResponse throw into the Catch.
            Dim response As WebResponse = request.GetResponse()
            dataStream = response.GetResponseStream()
            Dim reader As StreamReader = New StreamReader(dataStream)
            Dim json As JObject = JObject.Parse(reader.ReadToEnd())
            reader.Close()
            dataStream.Close()
            response.Close()
            Dim result As JToken = json.Item("Success")
            ' A JSON boolean true prints as "True". A lowercase string "true" gives False. A
            ' missing Success key leaves result Nothing, so ToString throws into the Catch.
            If result.ToString = "True" Then
                Return True
            Else
                Return False
            End If

        Catch ex As Exception
            Dim errorMsg As String = ErrorToString()
            ' A URL without a scheme gets this hint; any other error shows its own message.
            If errorMsg = "Invalid URI: The format of the URI could not be determined." Then
                MsgBox("ERROR! Must have HTTP:// before the URL.")
            Else
                MsgBox(errorMsg)
            End If
            Return "ERROR"
        End Try

    End Function

    Private Sub btnReset_Click(sender As Object, e As EventArgs) Handles btnReset.Click
        Try
            ' Uses the same reset as a successful save, so it also leaves Update mode.
            clear()
        Catch ex As Exception

        End Try
    End Sub
End Class
