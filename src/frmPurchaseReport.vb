' Shows a purchase report grid filled from JSON that WebClient downloads from the purchase request
' link. On load and after status, pay-mode, edit and delete actions, the form asks for
' PurRequest=16 for the current company and location. The search button asks for PurRequest=22
' over a date range instead. Each response must carry Success equal to True and a Data array,
' which Json.NET turns into a DataTable that is bound through its DefaultView. The payment action
' copies the selected rows into the staging table built by CreateTable, checks them, and hands
' them to the shared cheque data before closing the form.
Imports System.Diagnostics.Eventing.Reader
Imports System.Net
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Public Class frmPurchaseReport
    Dim dtview As New DataView
    ''' <summary>
    ''' Holds the table from the most recent successful download. The grid is bound to its
    ''' DefaultView, so edits made through GridView1 land in this table.
    ''' </summary>
    Dim ds As DataTable
    ''' <summary>
    ''' Staging table for the payment action. It is built once by CreateTable on load and cleared
    ''' and refilled on each payment attempt.
    ''' </summary>
    Dim GridDataTble_Insert As DataTable
    Private Sub frmPurchaseReport_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Both editors start at today, but the first load below ignores them, because request 16
        ' sends no dates.
        Barfromdate.EditValue = Date.Now
        BartoDate.EditValue = Date.Now

        _DataLoad()
        ' Must run before any payment attempt, because the payment handler clears and fills
        ' GridDataTble_Insert without creating it.
        Call CreateTable()
    End Sub
    Private Sub SendWhatsAppToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SendWhatsAppToolStripMenuItem.Click
        Try
            ' Passes the whole report grid and an empty string to the helper. Any exception it
            ' raises is swallowed.
            WhatsAppScreenshotHelper.SendGridScreenshot(GridControl1, "")
        Catch ex As Exception

        End Try
    End Sub
    Private Sub barbtn_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barbtn.ItemClick
        Dim wait As New WaitDialogForm
        Try
            wait.Caption = "Connecting To Database"
            Dim FiltrFrom As String = ""
            Dim FiltrTo As String = ""

            ' The two strings passed in here are the ones that become the fDate and tDate query
            ' values.
            _DateConversion(Barfromdate.EditValue, BartoDate.EditValue, FiltrFrom, FiltrTo)
            ' ds is replaced before the request. If Success is not True, ds is left as this empty
            ' table, while the grid keeps whatever source it already had.
            ds = New DataTable
            ds.TableName = "DataLoad"
            wait.Caption = "Collecting Data From Server"

            ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12
            Dim client As WebClient = New WebClient()
            Dim requestString = M_Details.LinkPurRequest & "PurRequest=22&fDate=" & FiltrFrom & "&tDate=" & FiltrTo & "&BranchComId=" & _companyInfo.ComId & "&BranchLocId=" & _companyInfo.LocId
            Dim reader = client.DownloadString(requestString)
            Dim jd As JObject = JObject.Parse(reader)

            Dim success = jd("Success").ToString()
            ' Newtonsoft renders a JSON boolean true as "True", so the check compares text. A
            ' missing Success key gives Nothing here, and the resulting exception lands in the
            ' Catch.
            If success = "True" Then
                wait.Caption = "Data Received.."
                ds = jd("Data").ToObject(Of DataTable)
                If ds.Rows.Count > 0 Then
                    GridControl1.DataSource = ds.DefaultView

                Else
                    GridControl1.DataSource = Nothing
                End If
            End If
        Catch ex As Exception
            GridControl1.DataSource = Nothing
            ' The dialog is closed here and again in Finally, so it is gone before the error box
            ' appears.
            wait.Close()
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            wait.Close()
        End Try

    End Sub
    ''' <summary>
    ''' Reloads the grid with request 16, using only the company and location ids. The refresh
    ''' button and every successful row action come back through here, which replaces any
    ''' date-filtered result from the search button.
    ''' </summary>
    Private Sub _DataLoad()
        Dim wait As New WaitDialogForm
        Try
            ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12
            Dim client As WebClient = New WebClient()
            Dim requestString = M_Details.LinkPurRequest & "PurRequest=16&BranchComId=" & _companyInfo.ComId & "&BranchLocId=" & _companyInfo.LocId
            Dim reader = client.DownloadString(requestString)
            Dim jd As JObject = JObject.Parse(reader)

            Dim success = jd("Success").ToString()
            If success = "True" Then
                ds = jd("Data").ToObject(Of DataTable)
                If ds.Rows.Count > 0 Then
                    GridControl1.DataSource = ds.DefaultView
                    ' Reselects the row handle remembered by GridView1_RowClick, so the user's
                    ' last clicked position survives a reload. Before any click it is 0.
                    GridView1.SelectRow(frowhandle)
                Else
                    GridControl1.DataSource = Nothing
                End If
            End If
        Catch ex As Exception
            GridControl1.DataSource = Nothing
            wait.Close()
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            wait.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Lists the uploaded files for one purchase as Link and FileName rows. It returns Nothing on
    ''' any exception, and an empty table with no columns when Success is not True.
    ''' </summary>
    Public Function GetFiles(ByVal trid As String, suppcode As String) As DataTable
        Dim wait As New WaitDialogForm
        Try
            Dim fileTable As New DataTable

            ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12
            Dim client As New WebClient
            Dim requestString = M_Details.LinkPurRequest + "PurRequest=19&trid=" + trid + "&suppcode=" + suppcode
            Dim reader = client.DownloadString(requestString)
            Dim jsonObj As JObject = JObject.Parse(reader)

            Dim success = jsonObj("Success").ToString()
            If success = "True" Then
                ' If Data is absent this gives Nothing and the Else branch runs. A Data value that
                ' is not an array fails the cast, and the function returns Nothing.
                Dim data = CType(jsonObj("Data"), JArray)
                If data IsNot Nothing Then
                    Dim values = data.ToObject(Of String())
                    Dim _strPath = "https://files.example/upload/"
                    fileTable.Columns.Add("Link", GetType(String))
                    fileTable.Columns.Add("FileName", GetType(String))

                    For Each singleValue In values
                        ' Only the first three path segments are used. For example "a/b/c.pdf"
                        ' becomes the base path plus "a/b/c.pdf", with FileName "c.pdf". An entry
                        ' with fewer than three segments throws, so the function returns Nothing.
                        Dim res = singleValue.Split("/")
                        Dim link = _strPath + res(0) + "/" + res(1) + "/" + res(2)
                        Dim FileName = res(2)
                        fileTable.BeginInit()
                        fileTable.Rows.Add(link, FileName)
                        fileTable.EndInit()
                        fileTable.AcceptChanges()
                    Next
                Else
                    Console.WriteLine("Data key not found or not an array")
                End If
            End If

            Return fileTable

        Catch ex As Exception
            Return Nothing
        Finally
            wait.Close()
        End Try
    End Function
    Private Sub barbtnexportxls_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barbtnexportxls.ItemClick
        Try
            ' Opens the grid's ribbon print preview rather than writing a file itself.
            GridView1.ShowRibbonPrintPreview()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub barbtnrefere_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barbtnrefere.ItemClick
        Try
            _DataLoad()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Lets the payment go ahead only for selected rows that are neither Pending nor Completed and
    ''' that belong to a single supplier. Those rows are copied into the shared cheque data and the
    ''' form closes.
    ''' </summary>
    Private Sub DoThePaymentToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DoThePaymentToolStripMenuItem.Click
        Try
            Dim StrPayMode As String = ""
            Dim ivalue As Integer = 0
            ' The chosen mode is stored only when the dialog returns OK. A cancel passes nothing
            ' on.
            frmdothepayment.ShowDialog(ivalue)
            If frmdothepayment.DialogResult = DialogResult.OK Then
                StrPayMode = frmdothepayment.RadioGroup1.SelectedIndex
                ' The mode is saved before the row checks below, so it stays set even when a later
                ' check ends the handler.
                _PurchaseChequeData.PaymentModeSelection = StrPayMode
            Else
                Exit Sub
            End If

            Dim rowHandles = GridView1.GetSelectedRows
            Dim count As Integer = 0
            ' count is one less than the number of selected rows. For example, 1 selected row
            ' gives 0 (single branch), 3 give 2 (multi-supplier branch), and none gives -1, which
            ' exits.
            count = rowHandles.Length - 1
            If count = 0 Then
                GridDataTble_Insert.Rows.Clear()
                GridDataTble_Insert.BeginInit()
                For i As Integer = 0 To rowHandles.Length - 1
                    Dim rowData As DataRow = (TryCast(GridView1.GetRow(rowHandles(i)), DataRowView)).Row
                    Dim Trno = rowData("pim_id")
                    Dim SupId = rowData("pim_sup_id")
                    Dim SupName = rowData("SupplierName")
                    Dim InvNo = rowData("pim_pur_invno")
                    Dim Amt = rowData("pim_pur_balamt")
                    Dim Status = rowData("pim_pur_status")
                    ' Values are added by position, so this order must match the column order in
                    ' CreateTable. Amt is converted to Double when the row is added.
                    GridDataTble_Insert.Rows.Add(Trno, SupId, SupName, InvNo, Amt, Status)
                Next
                GridDataTble_Insert.EndInit()
                GridDataTble_Insert.AcceptChanges()

                For Each row As DataRow In GridDataTble_Insert.Rows
                    ' The first Pending or Completed row stops the whole payment. The form stays
                    ' open and nothing is handed over.
                    If row("Status") = "Pending" Then
                        MessageBox.Show("Kindly Do The Approval Than Proceed The Payment" & vbCrLf & "Trno : " & row("TrNo"), "Waiting For Approval", MessageBoxButtons.OKCancel, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                        Exit Sub
                    ElseIf row("Status") = "Completed" Then
                        MessageBox.Show("Already Payment Done" & vbCrLf & "Trno : " & row("TrNo"), "Completed", MessageBoxButtons.OKCancel, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                        Exit Sub
                    End If
                Next
                functionModule._PurchaseChequeData.PurchasePaymentTable.Rows.Clear()
                ' Copy brings both the columns and the rows, so later clears of
                ' GridDataTble_Insert do not touch what was handed over.
                functionModule._PurchaseChequeData.PurchasePaymentTable = GridDataTble_Insert.Copy
                functionModule._PurchaseChequeData.PurchaseChequeMode = True
                ' Closing with PurchaseChequeMode set to True is the only signal this form gives
                ' that a payment selection is ready.
                Me.Close()
            ElseIf count > 0 Then
                GridDataTble_Insert.Rows.Clear()
                GridDataTble_Insert.BeginInit()
                For i As Integer = 0 To rowHandles.Length - 1
                    Dim rowData As DataRow = (TryCast(GridView1.GetRow(rowHandles(i)), DataRowView)).Row
                    Dim Trno = rowData("pim_id")
                    Dim SupId = rowData("pim_sup_id")
                    Dim SupName = rowData("SupplierName")
                    Dim InvNo = rowData("pim_pur_invno")
                    Dim Amt = rowData("pim_pur_balamt")
                    Dim Status = rowData("pim_pur_status")
                    GridDataTble_Insert.Rows.Add(Trno, SupId, SupName, InvNo, Amt, Status)
                Next
                GridDataTble_Insert.EndInit()
                GridDataTble_Insert.AcceptChanges()
                For Each row As DataRow In GridDataTble_Insert.Rows
                    If row("Status") = "Pending" Then
                        MessageBox.Show("Kindly Do The Approval Than Proceed The Payment" & vbCrLf & "Trno : " & row("TrNo"), "Waiting For Approval", MessageBoxButtons.OKCancel, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                        Exit Sub
                    ElseIf row("Status") = "Completed" Then
                        MessageBox.Show("Already Payment Done" & vbCrLf & "Trno : " & row("TrNo"), "Completed", MessageBoxButtons.OKCancel, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                        Exit Sub
                    End If
                Next

                Dim rows() As DataRow = GridDataTble_Insert.Select()
                ' Groups the rows by supplier id. The first row of each group supplies the key
                ' that every staged row is compared with, so two or more distinct suppliers always
                ' produce a mismatch and stop the payment.
                Dim query = rows.GroupBy(Function(row) row("SupId"))
                Dim groupArray = query.Select(Function(g) g.ToArray()).ToArray()
                For Each group In groupArray
                    Dim key = group(0)("SupId")
                    For Each row As DataRow In GridDataTble_Insert.Rows
                        If key <> row("SupId") Then
                            ' The message reports the transaction number of the first row whose
                            ' supplier differs from the current group key.
                            MessageBox.Show("We Can not able to do the payment for mulitple Supplier" & vbCrLf & "PayeeName : " & row("TrNo"), "Multiple Supplier", MessageBoxButtons.OKCancel, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                            Exit Sub
                        End If
                    Next
                Next
                functionModule._PurchaseChequeData.PurchasePaymentTable.Rows.Clear()
                functionModule._PurchaseChequeData.PurchasePaymentTable = GridDataTble_Insert.Copy
                functionModule._PurchaseChequeData.PurchaseChequeMode = True
                Me.Close()
            ElseIf count <= 0 Then
                Exit Sub
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub GridView1_PopupMenuShowing(ByVal sender As Object, ByVal e As PopupMenuShowingEventArgs) Handles GridView1.PopupMenuShowing
        ' A menu that the grid has already prepared, for example over a column header, is left
        ' alone. Only row hits with no menu get the form's own context menu.
        If e.Menu IsNot Nothing Then Return
        If e.HitInfo.InRow Then
            ContextMenuPrintPreview.Show(GridControl1, GridControl1.PointToClient(Control.MousePosition))
            ' Suppresses the grid's default menu so that only ContextMenuPrintPreview appears.
            e.Allow = False
        End If
    End Sub
    ''' <summary>
    ''' Builds the payment staging table, whose column order is the positional order used by
    ''' Rows.Add in the payment handler. The same table is both stored in the field and returned.
    ''' </summary>
    Public Function CreateTable() As DataTable
        Try
            GridDataTble_Insert = New DataTable
            GridDataTble_Insert.TableName = "PurchasePayAmt"
            GridDataTble_Insert.Columns.Add("TrNo", GetType(String))
            GridDataTble_Insert.Columns.Add("SupId", GetType(String))
            GridDataTble_Insert.Columns.Add("SupName", GetType(String))
            GridDataTble_Insert.Columns.Add("InvNo", GetType(String))
            GridDataTble_Insert.Columns.Add("Amt", GetType(Double))
            GridDataTble_Insert.Columns.Add("Status", GetType(String))
            Return GridDataTble_Insert
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    Private Sub gridView1_RowCellStyle(ByVal sender As Object, ByVal e As RowCellStyleEventArgs) Handles GridView1.RowCellStyle
        Dim View As GridView = sender
        If View Is Nothing Then Return
        ' Only the status cell is coloured. BackColor and BackColor2 give the two ends of a
        ' gradient.
        If e.Column.FieldName = "pim_pur_status" Then
            Dim status As String = CStr(View.GetRowCellValue(e.RowHandle, "pim_pur_status"))
            If status = "Pending" Then
                e.Appearance.BackColor = Color.FromArgb(34, 193, 195)
                e.Appearance.BackColor2 = Color.FromArgb(234, 253, 45)
            ElseIf status = "Approved" Then
                e.Appearance.BackColor = Color.SkyBlue
                e.Appearance.BackColor2 = Color.SlateBlue
            Else
                e.Appearance.BackColor = Color.FromArgb(63, 152, 251)
                e.Appearance.BackColor2 = Color.FromArgb(157, 5, 131)
            End If
        End If
    End Sub

    ''' <summary>
    ''' The three status handlers differ only in the text passed to _UpdatePenAppCom. The grid is
    ''' reloaded only when that call returns True.
    ''' </summary>
    Private Sub ChangeToPendingToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ChangeToPendingToolStripMenuItem.Click
        Try
            Dim status As String = GridView1.GetFocusedRowCellValue("pim_pur_status")
            Dim trno As Integer = GridView1.GetFocusedRowCellValue("pim_id")
            If _UpdatePenAppCom(trno, "Pending") Then
                _DataLoad()
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub ChangeToApprovedToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ChangeToApprovedToolStripMenuItem.Click
        Try
            Dim status As String = GridView1.GetFocusedRowCellValue("pim_pur_status")
            Dim trno As Integer = GridView1.GetFocusedRowCellValue("pim_id")
            If _UpdatePenAppCom(trno, "Approved") Then
                _DataLoad()
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub ChangeToCompletedToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ChangeToCompletedToolStripMenuItem.Click
        Try
            Dim status As String = GridView1.GetFocusedRowCellValue("pim_pur_status")
            Dim trno As Integer = GridView1.GetFocusedRowCellValue("pim_id")
            If _UpdatePenAppCom(trno, "Completed") Then
                _DataLoad()
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Loads the focused purchase's file list into the download popup. The integer ids are turned
    ''' into strings when passed to GetFiles.
    ''' </summary>
    Private Sub ViewInvoiceToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ViewInvoiceToolStripMenuItem.Click
        Try
            Dim table As DataTable
            Dim status As String = GridView1.GetFocusedRowCellValue("pim_pur_status")
            Dim trno As Integer = GridView1.GetFocusedRowCellValue("pim_id")
            Dim suppno As Integer = GridView1.GetFocusedRowCellValue("pim_sup_id")
            table = GetFiles(trno, suppno)

            ' GetFiles can return Nothing. That throws here, and the Catch then clears the
            ' download grid.
            If table.Rows.Count > 0 Then
                GridControlDownLoad.DataSource = table
                popupcondownloadlist.Show()
            Else
                GridControlDownLoad.DataSource = Nothing
                popupcondownloadlist.Hide()
            End If
        Catch ex As Exception
            GridControlDownLoad.DataSource = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Downloads the file for the clicked download row. The message shows the application's
    ''' Downloads folder when DownloadFiles returns True.
    ''' </summary>
    Private Sub GridViewDownLoad_RowClick(ByVal sender As Object, ByVal e As RowClickEventArgs) Handles GridViewDownLoad.RowClick
        Try
            Dim link As String = GridViewDownLoad.GetFocusedRowCellValue("Link")
            Dim filename As String = GridViewDownLoad.GetFocusedRowCellValue("FileName")
            If DownloadFiles(filename, link) Then
                MessageBox.Show("Download Path" + M_Details.AppPath + "\Downloads", "Download", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                MessageBox.Show("No File", "Download", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnClosepp_Click(sender As Object, e As EventArgs) Handles btnClosepp.Click
        Try
            popupcondownloadlist.Hide()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub barbtnpurchaseentry_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barbtnpurchaseentry.ItemClick
        Try
            frmPurcahseEntry.ShowDialog()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Copies the focused row's fields into a PurchaseEntry and opens the entry form in its edit
    ''' mode with True. The grid is reloaded afterwards whatever the dialog outcome.
    ''' </summary>
    Private Sub EditPurchaseToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EditPurchaseToolStripMenuItem.Click
        Try
            Dim puchaseEntryData As New PurchaseEntry

            puchaseEntryData.pim_id = GridView1.GetFocusedRowCellValue("pim_id")
            puchaseEntryData.pim_inv_date = GridView1.GetFocusedRowCellValue("pim_inv_date")
            puchaseEntryData.pim_rec_date = GridView1.GetFocusedRowCellValue("pim_rec_date")
            puchaseEntryData.pim_pur_amt = GridView1.GetFocusedRowCellValue("pim_pur_amt")
            puchaseEntryData.pim_pur_invno = GridView1.GetFocusedRowCellValue("pim_pur_invno")
            puchaseEntryData.pim_pur_notes = GridView1.GetFocusedRowCellValue("pim_pur_notes")
            puchaseEntryData.pim_sup_id = GridView1.GetFocusedRowCellValue("pim_sup_id")
            frmPurcahseEntry.ShowDialogPurchase(True, puchaseEntryData)
            _DataLoad()

        Catch ex As Exception

        End Try
    End Sub

    Private Sub DeletePurchaseToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DeletePurchaseToolStripMenuItem.Click
        Try
            Dim trn As String = ""
            ' The id is taken before the confirmation. Request 14 is sent only after Yes, and the
            ' grid reloads only when _JsonSendChq returns True.
            trn = GridView1.GetFocusedRowCellValue("pim_id")
            Dim result As DialogResult = MessageBox.Show("Are you sure you want to delete this purchase entry?", "Confirm Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If result = DialogResult.Yes Then
                Dim Url1 = (M_Details.LinkPurRequest + "PurRequest=14&pim_id=" + trn)
                If _JsonSendChq(Url1) Then
                    _DataLoad()
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Recomputes the balance from the return amount being typed, as the invoice amount minus the
    ''' return. For example, 1000 minus 150 writes "850.00" into pim_pur_balamt. Text that is not a
    ''' number makes CDbl throw, and the balance is left as it was.
    ''' </summary>
    Private Sub RepositoryItemTextEditReturnamt_EditValueChanged(sender As Object, e As EventArgs) Handles RepositoryItemTextEditReturnamt.EditValueChanged
        Try
            Dim te As TextEdit
            Dim editableAmt As Double = 0
            Dim InvAmt As Double = 0.0
            Dim BalAmt As Double = 0.0
            te = TryCast(sender, TextEdit)

            editableAmt = CDbl(te.EditValue)
            InvAmt = GridView1.GetFocusedRowCellValue("pim_pur_amt")
            BalAmt = InvAmt - editableAmt

            ' This only changes the local row in ds. Nothing reaches the server until the
            ' update-return button is pressed.
            GridView1.SetFocusedRowCellValue("pim_pur_balamt", Format(BalAmt, "0.00"))
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Sends request 23 with the focused row's return and balance amounts. The grid is not
    ''' reloaded, since the local row already shows the values that were sent.
    ''' </summary>
    Private Sub barbtnupdatertn_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barbtnupdatertn.ItemClick
        Try

            Dim returnamt As Decimal = 0.0
            Dim balamt As Decimal = 0.0

            ' Sends the focused row's current return and balance values, with a point as the
            ' decimal separator whatever the culture.
            returnamt = CDec(GridView1.GetFocusedRowCellValue("pim_pur_returnamt"))
            balamt = CDec(GridView1.GetFocusedRowCellValue("pim_pur_balamt"))
            Dim trid = GridView1.GetFocusedRowCellValue("pim_id")

            If _JsonSendChq(M_Details.LinkPurRequest + "PurRequest=23&pim_id=" & trid & "&pim_pur_returnamt=" & returnamt.ToString(Globalization.CultureInfo.InvariantCulture) & "&pim_pur_balamt=" & balamt.ToString(Globalization.CultureInfo.InvariantCulture)) Then
                ' CStr formats with the current culture, so the amounts shown here can use a
                ' different decimal separator from the ones that were sent.
                MsgBox("Return Updated : " + CStr(returnamt) + "-" + CStr(balamt) + "-" & trid, vbInformation)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub GridView1_RowClick(ByVal sender As Object, ByVal e As RowClickEventArgs) Handles GridView1.RowClick
        Try
            ' Remembered so that _DataLoad can reselect this row after a reload.
            frowhandle = GridView1.FocusedRowHandle
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The three pay-mode handlers pass the texts "Cash", "Cheque" and "Bank In" unchanged to
    ''' _UpdatePurchasePaymodeStatus. Each reloads the grid only when that call returns True.
    ''' </summary>
    Private Sub CashToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CashToolStripMenuItem.Click
        Try
            Dim trno As Integer = GridView1.GetFocusedRowCellValue("pim_id")
            If _UpdatePurchasePaymodeStatus(trno, "Cash") Then
                _DataLoad()
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Row handle restored by _DataLoad. It is set only by row clicks, and its starting value of 0
    ''' is the first row.
    ''' </summary>
    Private frowhandle As Integer = 0
    Private Sub ChequeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ChequeToolStripMenuItem.Click
        Try
            Dim trno As Integer = GridView1.GetFocusedRowCellValue("pim_id")
            If _UpdatePurchasePaymodeStatus(trno, "Cheque") Then
                _DataLoad()
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub BankInToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BankInToolStripMenuItem.Click
        Try
            Dim trno As Integer = GridView1.GetFocusedRowCellValue("pim_id")
            If _UpdatePurchasePaymodeStatus(trno, "Bank In") Then
                _DataLoad()
            End If
        Catch ex As Exception
        End Try
    End Sub
End Class
