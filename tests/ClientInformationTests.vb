''' <summary>
''' Checks the client information form end to end: each test opens it from the main window's menu
''' through WithClientForm, acts on its controls, then compares what the fields and grids show with
''' JSON read straight from the server. Server downloads M_Details.LinkAjaxRequest plus a query and
''' returns the array under a key, which is "Data" unless a caller names another, such as
''' "ClientInfo". Shown reads one field from every row a grid shows, and LoadClient clicks the row
''' whose ID matches. The server's data persists between tests, so expected values such as the next
''' client code are derived from the current client count rather than fixed.
''' </summary>
Public Class ClientInformationTests
    <Fact>
    Public Sub OpenListsClientsNextCodeAgentsAndInsurersThenCloses()
        WithClientForm(Sub(f)
                           ' Request 9 is the client list; the grid must show its codes in the
                           ' same order, and the next code follows from its size, e.g. 12 clients
                           ' give "SAL" & Format(13, "0000") = "SAL0013".
                           Dim clients = Server("AjaxRequest=9")
                           Assert.Equal(clients.Select(Function(c) CStr(c("dcm_code"))), Shown(f.GridView1, "dcm_code"))
                           Assert.Equal("SAL" & Format(clients.Count + 1, "0000"), f.txtclientCode.Text)
                           ' Agents come from request 11 and insurers from request 12, each named
                           ' in MenuName; the combo items must match them in order.
                           Assert.Equal(Server("AjaxRequest=11").Select(Function(a) CStr(a("MenuName"))), f.txtagent.Items.Cast(Of String)())
                           Assert.Equal(Server("AjaxRequest=12").Select(Function(i) CStr(i("MenuName"))), f.txtclientinsuranceno.Items.Cast(Of String)())
                           f.btnClose.PerformClick()
                           ' Close must leave the form not visible; WithClientForm still disposes
                           ' it afterwards.
                           Assert.False(f.Visible)
                       End Sub)
    End Sub

    <Fact>
    Public Sub NewClientIsSavedAndTheFormResets()
        ' The GUID makes the name unique, so Single below finds exactly one client; the & and #
        ' are characters that must survive the save and the query unchanged.
        Dim name = "Client & Co #" & Guid.NewGuid().ToString("N")
        WithClientForm(Sub(f)
                           ' Read before saving, because a save resets the form to the next free
                           ' code.
                           Dim code = f.txtclientCode.Text
                           f.txtclientname.Text = name
                           f.txtclientphone.Text = "019-555"
                           f.txtagent.Text = "Agent Wong"
                           f.txtclientinsuranceno.Text = "Sure Cover"
                           f.btnSave.PerformClick()
                           Dim clients = Server("AjaxRequest=9")
                           ' The client's ID is found by name in the list, then its full record is
                           ' read from request 10 under the "ClientInfo" key.
                           Dim saved = Server("AjaxRequest=10&id=" & CStr(clients.Single(Function(c) CStr(c("dcm_name")) = name)("ID")), "ClientInfo")(0)
                           ' The combos are stored as ids, not text, so "Agent Wong" and "Sure
                           ' Cover" are saved as 2, and a new client is saved active as 1.
                           Assert.Equal({code, "019-555", "2", "2", "1"}, {"dcm_code", "dcm_phone", "dcm_agent", "dcm_insuraneno", "dcm_active"}.Select(Function(c) CStr(saved(c))))
                           ' After a save the name field goes back to "-" and the button back to
                           ' Save.
                           Assert.Equal({"-", "Save"}, {f.txtclientname.Text, f.btnSave.Text})
                           Assert.Contains(name, Shown(f.GridView1, "dcm_name"))
                           ' The list is read after the save, so its count already includes the
                           ' new client, e.g. 13 clients give SAL0014.
                           Assert.Equal("SAL" & Format(clients.Count + 1, "0000"), f.txtclientCode.Text)
                       End Sub)
    End Sub

    <Fact>
    Public Sub GridRowClickFillsEveryFieldAndSaveUpdates()
        WithClientForm(Sub(f)
                           LoadClient(f, 2)
                           Dim stored = CType(Server("AjaxRequest=10&id=2", "ClientInfo")(0), Newtonsoft.Json.Linq.JObject)
                           Dim columns = "dcm_id dcm_code dcm_name dcm_ic dcm_phone dcm_email dcm_address dcm_veichleinfo dcm_insuraneno dcm_fileno dcm_fileopendate dcm_accidentdate dcm_fileclosedate dcm_court dcm_active dcm_otherinfo dcm_difence1 dcm_difence2 dcm_agent"
                           ' Column order matches the field order; the combos are compared by
                           ' EditValue (the stored id) and the check box by CheckState as an
                           ' integer, where Checked is 1.
                           Assert.Equal(columns.Split(" "c).Select(Function(c) CStr(stored(c))), {f.txtclientid.Text, f.txtclientCode.Text, f.txtclientname.Text, f.txtclientic.Text,
                               f.txtclientphone.Text, f.txtclientemail.Text, f.txtaddress.Text, f.txtclientveichleinfo.Text, CStr(f.txtclientinsuranceno.EditValue), f.txtclientfileno.Text,
                               f.txtclientfileopendate.Text, f.txtclientaccidentdate.Text, f.txtclientclosedate.Text, f.txtclientcourt.Text, CStr(CInt(f.chkclientactive.CheckState)),
                               f.txtclientotherinfo.Text, f.txtdifence1.Text, f.txtdifence2.Text, CStr(f.txtagent.EditValue)})
                           ' Loading a row switches the form to editing, shown by the button's
                           ' Update text.
                           Assert.Equal("Update", f.btnSave.Text)
                           ' The stored copy is edited too, so after the save the whole record
                           ' must equal it, which shows only the name changed.
                           stored("dcm_name") = "Edited & Co #" & Guid.NewGuid().ToString("N")
                           f.txtclientname.Text = CStr(stored("dcm_name"))
                           f.btnSave.PerformClick()
                           Assert.Equal(stored.ToString(), Server("AjaxRequest=10&id=2", "ClientInfo")(0).ToString())
                           Assert.Equal("Save", f.btnSave.Text)
                       End Sub)
    End Sub

    <Fact>
    Public Sub GetDetailsShowsTheLedgerAndTodaysEntriesAndClearResetsThem()
        WithClientForm(Sub(f)
                           LoadClient(f, 1)
                           f.XtraTabControl1.SelectedTabPage = f.XtraTabPage2
                           f.btngetDtls.PerformClick()
                           Assert.Equal({"1", "ACC-77", "Tan Trust", "2025-01-01", "1000.5 Dr"}, {f.txtledgerId.Text, f.txtaccountID.Text, f.txtledgername.Text, f.txtopenDate.Text, f.txtopeningbalance.Text})
                           ' Compared as a decimal, so "1150.5" and "1150.50" both pass.
                           Assert.Equal(1150.5D, CDec(f.txtcurrentbalance.Text))
                           Assert.Equal({"Deposit"}, Shown(f.GridView2, "HEAD_NAME"))
                           f.btnClear.PerformClick()
                           ' Clear empties the ledger fields and sets the balances to zero, the
                           ' opening one with a Dr suffix and the current one with Cr.
                           Assert.Equal({"", "", "", "0.00 Dr", "0.00 Cr"}, {f.txtaccountID.Text, f.txtledgername.Text, f.txtopenDate.Text, f.txtopeningbalance.Text, f.txtcurrentbalance.Text})
                       End Sub)
    End Sub

    <Theory>
    <InlineData(1, "btngetDtls", "Client Id Is Not Empty")>
    <InlineData(2, "btnCreateFolder", "Select Client ID")>
    Public Sub WithoutAClientTheButtonRefuses(ByVal tab As Integer, ByVal button As String, ByVal message As String)
        WithClientForm(Sub(f)
                           ' Tab 1 holds btngetDtls and tab 2 btnCreateFolder; no client has been
                           ' loaded, so each button must refuse with its message.
                           f.XtraTabControl1.SelectedIndex = tab
                           ' Find with True searches every nested container by control name, and
                           ' Single requires exactly one match.
                           f.Controls.Find(button, True).Cast(Of DevExpress.XtraEditors.SimpleButton)().Single().PerformClick()
                           Assert.Equal(message, LastMessage())
                       End Sub)
    End Sub

    <Fact>
    Public Sub DocumentIsBrowsedRenamedUploadedAndDeleted()
        ' A unique temp folder keeps the picked file and its renamed copy apart from other runs.
        Dim folder = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N"))
        Dim picked = IO.Path.Combine(folder, "picked.txt")
        IO.Directory.CreateDirectory(folder)
        ' Mono's file dialog falls back to the desktop folder when the code's D:\upload is not there.
        IO.Directory.CreateDirectory(Environment.GetFolderPath(Environment.SpecialFolder.Desktop))
        IO.File.WriteAllText(picked, "document body")
        Dim renamed = ""
        Try
            WithClientForm(Sub(f)
                               LoadClient(f, 1)
                               f.XtraTabControl1.SelectedTabPage = f.XtraTabPage3
                               f.btnCreateFolder.PerformClick()
                               Assert.Equal("Folder created for client 1", LastMessage())
                               ' GetType() Is GetType(Button) matches only a plain Button among
                               ' btnBrowse's siblings, never a subclass of Button.
                               Dim browse = f.btnBrowse.Parent.Controls.OfType(Of Button)().Single(Function(b) b.GetType() Is GetType(Button))
                               WhileOpen(Of Form)(Sub() Ui.Click(browse), Sub(d)
                                                                              ' The editable combo box (DropDown style) is the
                                                                              ' dialog's file name box; typing the full path and
                                                                              ' pressing Open picks that file.
                                                                              d.Controls.OfType(Of ComboBox)().First(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle = ComboBoxStyle.DropDown).Text = picked
                                                                              d.Controls.OfType(Of Button)().Single(Function(b) b.Text = "Open").PerformClick()
                                                                          End Sub)
                               ' The picked file is stored in its own folder under the auto code,
                               ' keeping its extension, e.g. code 1-7 gives "1-7.txt".
                               renamed = f.txtautocode.Text & ".txt"
                               Assert.True(IO.File.Exists(IO.Path.Combine(folder, renamed)))
                               Assert.Equal(IO.Path.GetFileName(picked), f.txtfilename.Text)
                               f.btnUpLoad.PerformClick()
                               Assert.Contains(renamed, Shown(f.GridView3, "FileName"))
                               f.btnListofFiles.PerformClick()
                               ' Listing the files replaces the grid with the server's list for
                               ' client 1, so the uploaded file must appear there too.
                               Assert.Equal(Server("SalesRequest=10&id=1").Select(Function(r) CStr(r("FileName"))), Shown(f.GridView3, "FileName"))
                               Dim row = Array.IndexOf(Shown(f.GridView3, "FileName"), renamed)
                               Dim link = CStr(f.GridView3.GetRowCellValue(row, "DownLink"))
                               ' DownLink holds a URL that serves the uploaded file's content as
                               ' it was written.
                               Assert.Equal("document body", New Net.WebClient().DownloadString(link))
                               LastMessage()
                               ' The download goes to D:\download, no folder here: it fails and says so.
                               ClickCell(f.GridControl3, row, f.GridColumn3)
                               Assert.NotEqual("", LastMessage())
                               ClickCell(f.GridControl3, row, f.GridColumn4)
                               Assert.Equal("File deleted for client 1", LastMessage())
                               Assert.DoesNotContain(renamed, Shown(f.GridView3, "FileName"))
                           End Sub)
        Finally
            ' Runs even when an assertion fails; the True deletes the folder with everything in
            ' it.
            IO.Directory.Delete(folder, True)
        End Try
    End Sub

    ''' <summary>Opens Client Information from the main window's menu, runs body on it, then closes and disposes it.</summary>
    Friend Shared Sub WithClientForm(ByVal body As Action(Of frmClientData))
        StartUp.LoadDetails()
        ' Kept outside the lambda so the Finally can dispose the form even when body throws; it
        ' stays Nothing if the form never opened.
        Dim form As frmClientData = Nothing
        Using main As New frmMain
            main.Show()
            Try
                WhileOpen(Of frmClientData)(Sub() main.barbtnnewclient.PerformClick(), Sub(f)
                                                                                           form = f
                                                                                           body(f)
                                                                                       End Sub)
            Finally
                If form IsNot Nothing Then form.Dispose()
            End Try
        End Using
    End Sub

    ''' <summary>Clicks the client grid's row of that client id.</summary>
    Private Shared Sub LoadClient(ByVal f As frmClientData, ByVal id As Integer)
        ' IDs are compared as strings; Array.IndexOf gives -1 when no shown row has that id.
        ClickCell(f.GridControl1, Array.IndexOf(Shown(f.GridView1, "ID"), CStr(id)), Nothing)
    End Sub

    ''' <summary>The field's values in the rows the grid shows.</summary>
    Private Shared Function Shown(ByVal view As DevExpress.XtraGrid.Views.Grid.GridView, ByVal field As String) As String()
        ' The grid's first child control is a DataGridView, whose row count is the number of rows
        ' shown.
        Dim rows = CType(view.GridControl.Controls(0), DataGridView).Rows.Count
        Return Enumerable.Range(0, rows).Select(Function(i) CStr(view.GetRowCellValue(i, field))).ToArray()
    End Function

    Private Shared Function Server(ByVal request As String, Optional ByVal key As String = "Data") As Newtonsoft.Json.Linq.JArray
        ' JObject's indexer gives Nothing for a key that is not there, so a missing key returns
        ' Nothing rather than throwing.
        Return CType(Newtonsoft.Json.Linq.JObject.Parse(New Net.WebClient().DownloadString(M_Details.LinkAjaxRequest & request))(key), Newtonsoft.Json.Linq.JArray)
    End Function
End Class
