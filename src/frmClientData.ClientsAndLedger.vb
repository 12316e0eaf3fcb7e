' Lets a user list, create and edit client records and look up a client's ledger, all through HTTP
' GET requests to M_Details.LinkAjaxRequest that carry numbered AjaxRequest or AjaxPayRec
' parameters. Loading or clearing the form resets the fields to placeholders and calls loadData,
' which fills the client grid, proposes the next client code and binds the agent and insurance
' lookups. Clicking a grid row fetches that client into the fields and switches _modeOfSave to
' "Update". Save serializes the fields as ClientInfo JSON, sends request 7 for a new client or 8
' for an update, and then resets through btnNew_Click. The ledger button chains three requests:
' the ledger header by client code, then the current balance, then today's ledger rows.
Imports System.IO
Imports System.Net
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports Newtonsoft.Json.Linq
Imports Newtonsoft.Json
Partial Public Class frmClientData
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Try
            Me.Close()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Returns the form to new-record mode. clearData sets the same mode again and reloads the
    ''' clients, agents and insurance lists, so each New costs a full round of requests.
    ''' btnSave_Click also calls this after a successful send.
    ''' </summary>
    Private Sub btnNew_Click(sender As Object, e As EventArgs) Handles btnNew.Click
        Try
            _modeOfSave = "New"
            btnSave.Text = "Save"
            clearData()
        Catch ex As Exception
        End Try

    End Sub

    Private Sub GridControl1_Click(sender As Object, e As EventArgs) Handles GridControl1.Click
        Try
            Dim strid As String
            ' If the focused row yields Nothing for ID, ToString throws and the empty Catch leaves
            ' the form unchanged. The string is implicitly converted to the Integer parameter of
            ' getClientInfoById.
            strid = GridView1.GetFocusedRowCellValue("ID").ToString()
            ' Update mode is set only after the client was fetched, so a later Save sends request
            ' 8 with that client's id.
            If getClientInfoById(strid) Then
                _modeOfSave = "Update"
                btnSave.Text = "Update"
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub frmClientData_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' clearData both resets the fields and triggers the first loadData, so the grid is
            ' filled on load.
            clearData()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Resets every field to a placeholder: "0" for the ids, "-" for the text fields and today's
    ''' date in dd/MM/yyyy for the three dates, with Active checked.
    ''' </summary>
    Private Sub clearData()
        Try
            _modeOfSave = "New"
            btnSave.Text = "Save"
            ' "0" is the value that btngetDtls_Click treats as "no client loaded", so clearing the
            ' form also blocks the ledger lookup.
            txtclientid.Text = "0"
            txtclientCode.Text = "0"
            txtclientname.Text = "-"
            txtclientic.Text = "-"
            txtclientphone.Text = "-"
            txtclientemail.Text = "-"
            txtaddress.Text = "-"
            txtclientveichleinfo.Text = "-"
            txtclientinsuranceno.Text = "-"
            txtclientfileno.Text = "-"
            txtclientfileopendate.Text = Date.Now.ToString("dd/MM/yyyy")
            txtclientaccidentdate.Text = Date.Now.ToString("dd/MM/yyyy")
            txtclientclosedate.Text = Date.Now.ToString("dd/MM/yyyy")
            txtclientcourt.Text = "-"
            txtclientotherinfo.Text = "-"
            txtagent.Text = "-"
            txtdifence1.Text = "-"
            txtdifence2.Text = "-"
            chkclientactive.CheckState = CheckState.Checked
            txtclientname.Select()
            ' loadData overwrites txtclientCode with the next "SAL" code, so the "0" set above
            ' lasts only until this call.
            loadData()
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Downloads the bytes once and uses them for both the optional file write (overwrite, not
    ''' append) and the Bitmap. The bitmap is built over a MemoryStream, which GDI+ needs to stay
    ''' readable for the bitmap's lifetime.
    ''' </summary>
    Function webDownloadImage(ByVal Url As String, Optional ByVal saveFile As Boolean = False, Optional ByVal location As String = "C:\") As System.Drawing.Image
        Dim WebClientRequestForImage As New WebClient()
        Dim arrImageBytes As Byte() = WebClientRequestForImage.DownloadData(Url)
        Dim memoryStream As New IO.MemoryStream(arrImageBytes)
        If saveFile = True Then
            My.Computer.FileSystem.WriteAllBytes(location, arrImageBytes, False)
        End If
        Return New System.Drawing.Bitmap(memoryStream)
    End Function

    ''' <summary>
    ''' Both branches build the same ClientInfo from the fields. They differ only in dcm_id (0 or
    ''' txtclientid) and the request number (7 or 8). A mode other than "New" or "Update" sends
    ''' nothing. The wait dialog is closed in Finally, so success captions show only briefly.
    ''' </summary>
    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Dim mw As New DevExpress.Utils.WaitDialogForm()
        Try
            Dim clientInfo As ClientInfo
            Dim clientInfoJSON As String
            Dim clientInfoJSON1 As String
            Dim RequestAPI As String
            mw.Caption = "Verfiying Data"
            clientInfo = New ClientInfo
            If _modeOfSave = "New" Then
                ' An id of 0 together with request 7 marks the record as new.
                clientInfo.dcm_id = 0
                clientInfo.dcm_code = txtclientCode.Text
                clientInfo.dcm_name = txtclientname.Text
                clientInfo.dcm_ic = txtclientic.Text
                clientInfo.dcm_phone = txtclientphone.Text
                clientInfo.dcm_email = txtclientemail.Text
                clientInfo.dcm_address = txtaddress.Text
                clientInfo.dcm_veichleinfo = txtclientveichleinfo.Text
                ' The insurance and agent editors are lookups, so EditValue passes the selected
                ' value rather than the displayed text.
                clientInfo.dcm_insuraneno = txtclientinsuranceno.EditValue
                clientInfo.dcm_fileno = txtclientfileno.Text
                clientInfo.dcm_fileopendate = txtclientfileopendate.Text
                clientInfo.dcm_accidentdate = txtclientaccidentdate.Text
                clientInfo.dcm_fileclosedate = txtclientclosedate.Text
                clientInfo.dcm_court = txtclientcourt.Text
                clientInfo.dcm_otherinfo = txtclientotherinfo.Text
                ' The CheckState enum is stored directly, so Checked becomes 1 and Unchecked
                ' becomes 0. getClientInfoById converts it back the same way.
                clientInfo.dcm_active = chkclientactive.CheckState
                clientInfo.dcm_difence1 = txtdifence1.Text
                clientInfo.dcm_difence2 = txtdifence2.Text
                clientInfo.dcm_agent = txtagent.EditValue
                ' Company and location come from _companyInfo, which ties the record to the
                ' current company and location.
                clientInfo.dcm_comid = _companyInfo.ComId
                clientInfo.dcm_locid = _companyInfo.LocId
                clientInfoJSON = JsonConvert.SerializeObject(clientInfo)
                ' The whole record travels in the GET query string. EscapeDataString keeps
                ' characters such as spaces or "&" in field values from breaking the URL; for
                ' example, a space becomes %20.
                RequestAPI = M_Details.LinkAjaxRequest + "AjaxRequest=7&json=" + Uri.EscapeDataString(clientInfoJSON)
                ' errMsg is passed here, and its text is appended to the success caption. The
                ' update branch calls _JsonSend without it.
                If _JsonSend(RequestAPI, errMsg) = True Then
                    ' Resetting after success also reloads the grid, so the saved row appears and
                    ' the proposed code advances.
                    btnNew_Click(e, e)
                    mw.Caption = "New Data Created" + errMsg
                End If
            ElseIf _modeOfSave = "Update" Then
                ' This is the id that getClientInfoById wrote when the row was clicked. Clearing
                ' the form would reset it to "0" along with the mode.
                clientInfo.dcm_id = txtclientid.Text
                clientInfo.dcm_code = txtclientCode.Text
                clientInfo.dcm_name = txtclientname.Text
                clientInfo.dcm_ic = txtclientic.Text
                clientInfo.dcm_phone = txtclientphone.Text
                clientInfo.dcm_email = txtclientemail.Text
                clientInfo.dcm_address = txtaddress.Text
                clientInfo.dcm_veichleinfo = txtclientveichleinfo.Text
                clientInfo.dcm_insuraneno = txtclientinsuranceno.EditValue
                clientInfo.dcm_fileno = txtclientfileno.Text
                clientInfo.dcm_fileopendate = txtclientfileopendate.Text
                clientInfo.dcm_accidentdate = txtclientaccidentdate.Text
                clientInfo.dcm_fileclosedate = txtclientclosedate.Text
                clientInfo.dcm_court = txtclientcourt.Text
                clientInfo.dcm_otherinfo = txtclientotherinfo.Text
                clientInfo.dcm_active = chkclientactive.CheckState
                clientInfo.dcm_difence1 = txtdifence1.Text
                clientInfo.dcm_difence2 = txtdifence2.Text
                clientInfo.dcm_agent = txtagent.EditValue
                clientInfo.dcm_comid = _companyInfo.ComId
                clientInfo.dcm_locid = _companyInfo.LocId
                clientInfoJSON1 = JsonConvert.SerializeObject(clientInfo)
                RequestAPI = M_Details.LinkAjaxRequest + "AjaxRequest=8&json=" + Uri.EscapeDataString(clientInfoJSON1)
                If _JsonSend(RequestAPI) = True Then
                    btnNew_Click(e, e)
                    mw.Caption = "Data Updated"
                End If
            End If
        Catch ex As Exception
            ' Any failure, including a conversion of a field value or a failed request, is shown
            ' in a message box. Finally still closes the dialog.
            mw.Caption = ex.Message
            XtraMessageBox.Show(ex.Message, "Msg", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            mw.Close()
        End Try
    End Sub

    ''' <summary>
    ''' getClientInfo is called before ClientTable is read. The proposed code is "SAL" plus the row
    ''' count + 1, padded to four digits: 12 rows give SAL0013 and an empty table gives SAL0001. An
    ''' empty table leaves the grid's previous DataSource in place.
    ''' </summary>
    Private Sub loadData()
        getClientInfo()
        Dim clientCount As Integer = 0
        If _JsonData.ClientTable.Rows.Count > 0 Then
            GridControl1.DataSource = _JsonData.ClientTable
            clientCount = _JsonData.ClientTable.Rows.Count
            txtclientCode.Text = "SAL" + Format(clientCount + 1, "0000")
        Else
            txtclientCode.Text = "SAL" + Format(clientCount + 1, "0000")
        End If

        ' The lookups are rebound only when their fetch returns True. On False they keep whatever
        ' DataSource they already had.
        If getAgentInfo() = True Then
            If _JsonData.AgentTable.Rows.Count > 0 Then
                txtagent.Properties.DataSource = _JsonData.AgentTable
            Else
                txtagent.Properties.DataSource = Nothing
            End If
        End If

        If getInsuranceInfo() = True Then
            If _JsonData.InsuranceTable.Rows.Count > 0 Then
                txtclientinsuranceno.Properties.DataSource = _JsonData.InsuranceTable
            Else
                txtclientinsuranceno.Properties.DataSource = Nothing
            End If
        End If
    End Sub

    ''' <summary>
    ''' Request 10 returns a "ClientInfo" array, which is parsed into a DataTable. Each row is
    ''' copied into the fields, so with several rows the last one wins. With no rows the fields stay
    ''' as they were, yet the function still returns True. Any exception, whether from the network,
    ''' parsing or a DBNull assigned to Text, returns False, and the caller then stays in its
    ''' current mode.
    ''' </summary>
    Function getClientInfoById(ByRef Id As Integer) As Boolean
        Try
            Dim url As String
            Dim json As String
            Dim jsonObj As JObject
            Dim table1 As DataTable
            Dim x As Object
            ' ServicePointManager is process-wide, so this forces TLS 1.2 for every later
            ' connection, not only this one.
            ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12
            Dim wc As New WebClient()

            url = M_Details.LinkAjaxRequest + "AjaxRequest=10" + "&id=" & Id
            json = wc.DownloadString(url)
            jsonObj = JObject.Parse(json)
            table1 = jsonObj("ClientInfo").ToObject(Of DataTable)()

            For Each x In table1.Rows
                txtclientid.Text = x("dcm_id")
                txtclientCode.Text = x("dcm_code")
                txtclientname.Text = x("dcm_name")
                txtclientic.Text = x("dcm_ic")
                txtclientphone.Text = x("dcm_phone")
                txtclientemail.Text = x("dcm_email")
                txtaddress.Text = x("dcm_address")
                txtclientveichleinfo.Text = x("dcm_veichleinfo")
                txtclientinsuranceno.EditValue = x("dcm_insuraneno")
                txtclientfileno.Text = x("dcm_fileno")
                txtclientfileopendate.Text = x("dcm_fileopendate")
                txtclientaccidentdate.Text = x("dcm_accidentdate")
                txtclientclosedate.Text = x("dcm_fileclosedate")
                txtclientcourt.Text = x("dcm_court")
                txtclientotherinfo.Text = x("dcm_otherinfo")
                ' The stored numeric value is converted back to CheckState, the reverse of the
                ' save path.
                chkclientactive.CheckState = x("dcm_active")
                txtdifence1.Text = x("dcm_difence1")
                txtdifence2.Text = x("dcm_difence2")
                txtagent.EditValue = x("dcm_agent")
                txtclientname.Select()
            Next
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' The lookup needs a loaded client. Each stage runs only if the previous one produced data,
    ''' and the two inner stages each have their own Try. A failure in a later stage therefore keeps
    ''' the fields filled by earlier stages, while a failure in an earlier stage skips the later
    ''' ones.
    ''' </summary>
    Private Sub btngetDtls_Click(sender As Object, e As EventArgs) Handles btngetDtls.Click
        Dim mw As New DevExpress.Utils.WaitDialogForm()
        Try
            Dim jsonObj As JObject
            Dim table1 As DataTable
            Dim CurrentBalance As JToken
            Dim success As JToken
            Dim OpeningBalance As DataTable
            Dim fromDate As String
            Dim toDate As String
            Dim url As String
            Dim id As String
            Dim json As String


            If txtclientid.Text = "0" OrElse txtclientid.Text Is Nothing Then
                XtraMessageBox.Show("Client Id Is Not Empty", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                mw.Caption = "Error"
                ' Exit Sub inside Try still runs Finally, which closes the wait dialog.
                Exit Sub
            End If

            mw.Caption = "Connecting To Server"

            id = ""
            ' The ledger is looked up by client code, not by numeric id, and the code is appended
            ' to the URL unescaped.
            id = txtclientCode.Text

            ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12
            Dim wc As New WebClient()
            url = M_Details.LinkAjaxRequest + "AjaxRequest=15" + "&id=" + id
            json = wc.DownloadString(url)
            jsonObj = JObject.Parse(json)
            table1 = jsonObj("MenuInfo").ToObject(Of DataTable)()

            If table1.Rows.Count > 0 Then
                mw.Caption = "Data Received"
                txtledgerId.Text = table1.Rows(0)("ledgerId").ToString
                txtaccountID.Text = table1.Rows(0)("ledgerrefId").ToString
                txtledgername.Text = table1.Rows(0)("ledgerName").ToString
                txtopenDate.Text = table1.Rows(0)("ledgeropenDate").ToString
                ' " Dr" is added for display only. btnClear_Click resets this field to "0.00 Dr".
                txtopeningbalance.Text = table1.Rows(0)("ledgeropenbal").ToString + " Dr"

                Try

                    mw.Caption = "Getting Ledger Balance"
                    ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12
                    wc = New WebClient()
                    json = wc.DownloadString(M_Details.LinkAjaxRequest + "AjaxPayRec=7" + "&ledgerId=" + txtledgerId.Text)
                    jsonObj = JObject.Parse(json)
                    success = jsonObj("Success")
                    CurrentBalance = jsonObj("Data")
                    ' A JSON boolean true renders as "True" through ToString. A missing "Success"
                    ' leaves success as Nothing, and the resulting exception is swallowed by the
                    ' inner Catch.
                    If success.ToString = "True" Then
                        txtcurrentbalance.Text = CurrentBalance.ToString


                        ''LOAD LEDGER REPORT
                        Try

                            mw.Caption = "Generating Ledger Report"
                            fromDate = ""
                            toDate = ""
                            ' Both bounds are built by the same call from the current date, so the
                            ' report covers only today.
                            _DateConversion(Date.Now, Date.Now, fromDate)
                            _DateConversion(Date.Now, Date.Now, toDate)

                            ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12
                            wc = New WebClient()
                            json = wc.DownloadString(M_Details.LinkAjaxRequest + "AjaxPayRec=5" + "&fromdate=" + fromDate + "&todate=" + toDate + "&ledgerid=" + txtledgerId.Text)
                            jsonObj = JObject.Parse(json)

                            ' The ledger rows arrive under "BankListTable". An empty result clears
                            ' the grid instead of leaving the previous client's rows.
                            OpeningBalance = jsonObj("BankListTable").ToObject(Of DataTable)()
                            If OpeningBalance.Rows.Count > 0 Then
                                GridControl2.DataSource = OpeningBalance

                            Else
                                GridControl2.DataSource = Nothing
                            End If
                        Catch ex As Exception

                        End Try

                    End If
                Catch ex As Exception

                End Try


            End If
        Catch ex As Exception
            ' Errors from the first request only set the caption just before the dialog closes, so
            ' the user sees no message box.
            mw.Caption = ex.Message
            mw.Close()
        Finally
            mw.Close()
        End Try
    End Sub

    Private Sub btnClear_Click(sender As Object, e As EventArgs) Handles btnClear.Click
        Try
            ' txtledgerId and GridControl2 are not reset here, only the displayed account fields
            ' and balances.
            txtaccountID.Text = ""
            txtledgername.Text = ""
            txtopenDate.Text = ""
            txtopeningbalance.Text = "0.00 Dr"
            txtcurrentbalance.Text = "0.00 Cr"

        Catch ex As Exception

        End Try
    End Sub

    Private Sub btndeposit_Click(sender As Object, e As EventArgs) Handles btndeposit.Click
        Try
            Dim str As String
            str = "JOURNAL"
            ' Opens the ledger entry form modally with "JOURNAL" as the argument. Any exception is
            ' swallowed.
            frmLedgerEntry.ShowDialog(str)
        Catch ex As Exception
        End Try
    End Sub

End Class
