Imports Newtonsoft.Json.Linq

''' <summary>
''' Each test shows a fresh frmPurchaseReport and compares its grid with the purchases the purchase
''' service returns for company 1, location 1. A row is found by its pim_id through Shown, whose
''' position in the list is used as the row handle.
''' </summary>
Public Class PurchaseReportTests
    ''' <summary>
    ''' LoadDetails runs before the form is built, and the caller disposes the form through Using.
    ''' </summary>
    Private Shared Function Report() As frmPurchaseReport
        StartUp.LoadDetails()
        Dim f As New frmPurchaseReport
        f.Show()
        Return f
    End Function

    Private Shared Function Data(ByVal request As String) As JArray
        Return CType(JObject.Parse(New Net.WebClient().DownloadString(M_Details.LinkPurRequest & request))("Data"), JArray)
    End Function

    ''' <summary>
    ''' This list, for company 1 and location 1, is what the grid's rows are counted against.
    ''' </summary>
    Private Shared Function Stored() As JArray
        Return Data("PurRequest=16&BranchComId=1&BranchLocId=1")
    End Function

    ''' <summary>
    ''' FirstOrDefault gives Nothing when the purchase is no longer stored, which the delete test
    ''' relies on.
    ''' </summary>
    Private Shared Function Stored(ByVal id As Integer) As JObject
        Return Stored().OfType(Of JObject)().FirstOrDefault(Function(o) CInt(o("pim_id")) = id)
    End Function

    Private Shared Function Shown(ByVal f As frmPurchaseReport) As List(Of Integer)
        Dim view = TryCast(f.GridControl1.DataSource, DataView)
        ' An empty list comes back when the data source is not a DataView, and then IndexOf gives
        ' -1 for every id.
        Return If(view Is Nothing, New List(Of Integer), view.Cast(Of DataRowView)().Select(Function(r) CInt(r("pim_id"))).ToList())
    End Function

    ''' <summary>A right click on the purchase's row, which focuses it and shows the row menu.</summary>
    Private Shared Sub RowMenu(ByVal f As frmPurchaseReport, ByVal id As Integer)
        ClickCell(f.GridControl1, Shown(f).IndexOf(id), Nothing, MouseButtons.Right)
    End Sub

    Private Shared Function Cell(ByVal f As frmPurchaseReport, ByVal id As Integer, ByVal field As String) As Object
        ' The id's position in the DataView is used as the grid row handle, so the view's order
        ' and the handle order must agree.
        Return f.GridView1.GetRowCellValue(Shown(f).IndexOf(id), field)
    End Function

    Private Shared Function CellColor(ByVal f As frmPurchaseReport, ByVal id As Integer, ByVal column As DevExpress.XtraGrid.Columns.GridColumn) As Drawing.Color
        Dim grid = CType(f.GridControl1.Controls(0), DataGridView)
        Dim h = Shown(f).IndexOf(id)
        grid.ClearSelection()
        ' The row is scrolled to the top so that GetCellDisplayRectangle returns a visible
        ' rectangle for it.
        grid.FirstDisplayedScrollingRowIndex = h
        Dim r = grid.GetCellDisplayRectangle(ColumnIndex(grid, column), h, True)
        Using b As New Drawing.Bitmap(grid.Width, grid.Height)
            grid.DrawToBitmap(b, New Drawing.Rectangle(Drawing.Point.Empty, b.Size))
            ' The pixel 4 pixels in from the cell's right edge, halfway down, is read from a
            ' bitmap of the whole inner grid, which gives the cell's background colour.
            Return b.GetPixel(r.Right - 4, r.Y + r.Height \ 2)
        End Using
    End Function

    <Fact>
    Public Sub LoadShowsTheBranchPurchasesColouredByStatus()
        Using f = Report()
            Assert.Contains(200, Shown(f))
            ' 213 must not appear, and the count must equal that of the company 1, location 1
            ' list.
            Assert.DoesNotContain(213, Shown(f))
            Assert.Equal(Stored().Count, Shown(f).Count)
            ' A stored amount of 1000 is expected to show as "1,000.00", with a thousands
            ' separator and two decimals.
            Assert.Equal("1,000.00", CellText(f.GridControl1, Shown(f).IndexOf(200), f.GridColumn3))
            ' The status cells of purchase 200 (pending) and 202 (completed) must differ from
            ' their own column-5 cell and from each other; 201's status cell must be SkyBlue.
            Dim pending = CellColor(f, 200, f.GridColumn7), completed = CellColor(f, 202, f.GridColumn7)
            Assert.Equal(Drawing.Color.SkyBlue.ToArgb(), CellColor(f, 201, f.GridColumn7).ToArgb())
            Assert.NotEqual(CellColor(f, 200, f.GridColumn5), pending)
            Assert.NotEqual(CellColor(f, 202, f.GridColumn5), completed)
            Assert.NotEqual(pending, completed)
        End Using
    End Sub

    <Fact>
    Public Sub DateRangeLoadsThePurchasesInvoicedInIt()
        Using f = Report()
            f.Barfromdate.EditValue = New Date(2019, 6, 1)
            f.BartoDate.EditValue = New Date(2019, 6, 30)
            f.barbtn.PerformClick()
            ' Of the test data, only purchase 211 is expected to have its invoice date in June
            ' 2019.
            Assert.Equal({211}, Shown(f))
        End Using
    End Sub

    <Fact>
    Public Sub PurchaseEntrySavesANewPendingPurchase()
        Dim invoice = "INV " & Guid.NewGuid().ToString("N")
        Using f = Report()
            WhileOpen(Of frmPurcahseEntry)(Sub() f.barbtnpurchaseentry.PerformClick(),
                Sub(e)
                    ' The payee list must hold the PayeeName values of PurRequest=20 in the same
                    ' order.
                    Assert.Equal(Data("PurRequest=20").Select(Function(p) CStr(p("PayeeName"))), e.txtpayee.Items.Cast(Of String)())
                    e.txtinvoiceno.Text = "typed"
                    ' Reset is expected to clear the typed invoice number.
                    e.btnReset.PerformClick()
                    Assert.Equal("", e.txtinvoiceno.Text)
                    e.txtinvoiceno.Text = invoice
                    e.txtpayee.Text = "Beta Supplies"
                    e.txtamount.Text = "750"
                    e.txtinvoicedate.Text = "25-11-2026"
                    Ui.Answer(DialogResult.Yes)
                    ' Saved as on a machine whose dates are month-first.
                    Dim culture = Threading.Thread.CurrentThread.CurrentCulture
                    ' The date is typed day-first, "25-11-2026", and saved under the month-first
                    ' en-US culture; the stored date must still be 2026-11-25, so the save must
                    ' not read it with the current culture.
                    Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-US")
                    e.btnsave.PerformClick()
                    Threading.Thread.CurrentThread.CurrentCulture = culture
                    Assert.Equal("Purchase Saved", LastMessage())
                    ' A successful save is expected to clear the form for the next entry.
                    Assert.Equal("", e.txtinvoiceno.Text)
                End Sub)
        End Using
        ' The invoice number holds a GUID, so Single finds exactly the purchase this run saved.
        Dim saved = Stored().OfType(Of JObject)().Single(Function(o) CStr(o("pim_pur_invno")) = invoice)
        ' "Beta Supplies" is expected to be stored as supplier 201, with the balance equal to the
        ' amount and the status Pending.
        Assert.Equal({"201", "750", "Pending", "750", "2026-11-25"}, {CStr(saved("pim_sup_id")), CDec(saved("pim_pur_amt")).ToString(), CStr(saved("pim_pur_status")), CDec(saved("pim_pur_balamt")).ToString(), CStr(saved("pim_inv_date"))})
    End Sub

    <Fact>
    Public Sub EditPurchaseUpdatesTheRow()
        Using f = Report()
            RowMenu(f, 208)
            WhileOpen(Of frmPurcahseEntry)(Sub() f.EditPurchaseToolStripMenuItem.PerformClick(),
                Sub(e)
                    ' The edit window is expected to open filled from purchase 208, with its save
                    ' button reading Update.
                    Assert.Equal({"208", "INV-208", "Beta Supplies", "Update"}, {e.txttransno.Text, e.txtinvoiceno.Text, e.txtpayee.Text, e.btnsave.Text})
                    e.txtamount.Text = "1234.5"
                    Ui.Answer(DialogResult.Yes)
                    e.btnsave.PerformClick()
                    Assert.Equal("Purchase Saved", LastMessage())
                End Sub)
            Assert.Equal(1234.5D, CDec(Stored(208)("pim_pur_amt")))
            ' The grid is expected to show the new amount after the save, without a refresh.
            Assert.Equal(1234.5, CDbl(Cell(f, 208, "pim_pur_amt")))
        End Using
    End Sub

    <Theory>
    <InlineData(False, "Object reference not set to an instance of an object")>
    <InlineData(True, "Update Canceled, Select Trno")>
    Public Sub PurchaseEntryWithoutAmountOrTransNoSendsNothing(ByVal edit As Boolean, ByVal message As String)
        Using f = Report()
            ' The whole stored list is kept as text, so any change from the failed save shows up
            ' as a difference.
            Dim before = Stored().ToString()
            ' Row 205 is focused first so that the edit path has a purchase to load.
            RowMenu(f, 205)
            WhileOpen(Of frmPurcahseEntry)(Sub() If edit Then f.EditPurchaseToolStripMenuItem.PerformClick() Else f.barbtnpurchaseentry.PerformClick(),
                Sub(e)
                    e.txtinvoiceno.Text = "INV none"
                    If edit Then e.txttransno.Text = "" Else e.txtamount.Text = ""
                    e.btnsave.PerformClick()
                    Assert.Equal(message, LastMessage())
                End Sub)
            Assert.Equal(before, Stored().ToString())
        End Using
    End Sub

    <Fact>
    Public Sub DeletePurchaseAfterConfirmRemovesIt()
        Using f = Report()
            RowMenu(f, 206)
            Ui.Answer(DialogResult.Yes)
            f.DeletePurchaseToolStripMenuItem.PerformClick()
            ' Yes was queued before the click, and the confirmation box shows this text.
            Assert.Equal("Are you sure you want to delete this purchase entry?", LastMessage())
            Assert.Null(Stored(206))
            Assert.DoesNotContain(206, Shown(f))
        End Using
    End Sub

    <Fact>
    Public Sub ChangeStatusSavesItAndReloads()
        Using f = Report()
            ' The three items run in this order, so purchase 205 ends as Pending; each is checked
            ' both stored and shown.
            For Each item In {f.ChangeToApprovedToolStripMenuItem, f.ChangeToCompletedToolStripMenuItem, f.ChangeToPendingToolStripMenuItem}
                RowMenu(f, 205)
                item.PerformClick()
                ' "Change To Approved" gives "Approved", the status that must be stored.
                Dim status = item.Text.Replace("Change To ", "")
                Assert.Equal(status, CStr(Stored(205)("pim_pur_status")))
                Assert.Equal(status, CStr(Cell(f, 205, "pim_pur_status")))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub TypedReturnRecalculatesTheBalanceAndUpdateReturnSavesBoth()
        Using f = Report()
            ClickCell(f.GridControl1, Shown(f).IndexOf(207), f.GridColumn12)
            ' The click on column 12 is expected to open the return cell for editing, and 150 is
            ' typed into its editing control.
            CType(f.GridControl1.Controls(0), DataGridView).EditingControl.Text = "150"
            ' Typing a return of 150 is expected to lower the shown balance to 850 before anything
            ' is saved.
            Assert.Equal(850.0, CDbl(Cell(f, 207, "pim_pur_balamt")))
            f.barbtnupdatertn.PerformClick()
            ' The message lists the return, the balance and the purchase id.
            Assert.Equal("Return Updated : 150-850-207", LastMessage())
            Assert.Equal({150D, 850D}, {CDec(Stored(207)("pim_pur_returnamt")), CDec(Stored(207)("pim_pur_balamt"))})
        End Using
    End Sub

    <Fact>
    Public Sub ViewInvoiceListsThePurchaseFiles()
        Using f = Report()
            RowMenu(f, 210)
            f.ViewInvoiceToolStripMenuItem.PerformClick()
            Assert.True(f.popupcondownloadlist.Visible)
            Dim files = CType(f.GridControlDownLoad.DataSource, DataTable)
            ' Purchase 210's files are expected in this order in the popup's table.
            Assert.Equal({"bill210.pdf", "note210.pdf"}, files.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("FileName"))))
            ClickCell(f.GridControlDownLoad, 0, Nothing)
            ' Clicking a listed file is expected to show "No File" for these test entries.
            Assert.Equal("No File", LastMessage())
            f.btnClosepp.PerformClick()
            Assert.False(f.popupcondownloadlist.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub PrintPreviewOpens()
        Using f = Report()
            ' The export button is expected to open a window titled "Print Preview", which
            ' WhileOpen then closes.
            WhileOpen(Of Form)(Sub() f.barbtnexportxls.PerformClick(), Sub(p) Assert.Equal("Print Preview", p.Text))
        End Using
    End Sub

    <Fact>
    Public Sub SendWhatsAppSavesThePictureOfTheGridUnderItsTicks()
        ' The ticks taken before the test let files written by earlier runs be told apart from
        ' this run's.
        Dim before = Now.Ticks
        Using f = Report()
            RowMenu(f, 200)
            WhileOpen(Of Form)(Sub() f.SendWhatsAppToolStripMenuItem.PerformClick(), Sub(p) Assert.Equal("Send WhatsApp Screenshot", p.Text))
            Assert.StartsWith("Error sending WhatsApp screenshot", LastMessage())
            Dim saved = IO.Directory.GetFiles(IO.Path.GetTempPath(), "GridScreenshot_*.png").Where(Function(n) IO.File.GetLastWriteTime(n).Ticks >= before)
            Dim name = IO.Path.GetFileNameWithoutExtension(Assert.Single(saved))
            Assert.Matches("^GridScreenshot_\d+$", name)
            ' "GridScreenshot_" is 15 characters long, so the rest of the name is a tick count
            ' that must fall inside this test's time.
            Assert.InRange(CLng(name.Substring(15)), before, Now.Ticks)
            Using picture As New Drawing.Bitmap(Assert.Single(saved))
                ' The saved picture must be the size of the grid control.
                Assert.Equal(f.GridControl1.Size, picture.Size)
            End Using
            IO.File.Delete(saved.Single())
        End Using
    End Sub

    <Fact>
    Public Sub PayModeItemsOfTheHiddenMenuSaveThePayMode()
        Using f = Report()
            ' The pay-mode parent menu is hidden, but its items are still clicked through
            ' PerformClick.
            Assert.False(f.ToolStripMenuItem1.Visible)
            For Each item In {f.CashToolStripMenuItem, f.ChequeToolStripMenuItem, f.BankInToolStripMenuItem}
                RowMenu(f, 209)
                item.PerformClick()
                ' Each item's text is what must be stored as pim_pay_type, and it must then show
                ' in the grid.
                Assert.Equal(item.Text, CStr(Stored(209)("pim_pay_type")))
                Assert.Equal(item.Text, CStr(Cell(f, 209, "pim_pay_type")))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub RefreshReloadsThePurchases()
        Using f = Report()
            Dim invoice = "INV " & Guid.NewGuid().ToString("N")
            ' The purchase is stored through PurRequest=12 from outside the form, so only a
            ' refresh can bring it into the grid.
            Call New Net.WebClient().UploadString(M_Details.LinkPurRequest & "PurRequest=12", New JObject From {{"pim_sup_id", "200"}, {"pim_pur_invno", invoice}, {"pim_inv_date", "2021-02-01"}, {"pim_rec_date", "2021-02-01"}, {"pim_pur_amt", "10"}, {"pim_pur_status", "Pending"}, {"BranchComId", "1"}, {"BranchLocId", "1"}}.ToString())
            f.barbtnrefere.PerformClick()
            Assert.Contains(CInt(Stored().OfType(Of JObject)().Single(Function(o) CStr(o("pim_pur_invno")) = invoice)("pim_id")), Shown(f))
        End Using
    End Sub

    Private Shared Sub Pay(ByVal f As frmPurchaseReport, ByVal ids As String, Optional ByVal cancel As Boolean = False)
        Dim first = True
        For Each id In ids.Split(" "c).Select(AddressOf Integer.Parse)
            ' The first id is clicked to focus it, and the others are added with SelectRow, which
            ' gives a multi-row selection.
            If first Then ClickCell(f.GridControl1, Shown(f).IndexOf(id), Nothing) Else f.GridView1.SelectRow(Shown(f).IndexOf(id))
            first = False
        Next
        ' The right click on the last id opens the row menu that Do The Payment is chosen from.
        RowMenu(f, CInt(ids.Split(" "c).Last()))
        ' PurchaseChequeMode is shared across tests, so it is reset first; after a refusal it must
        ' still be False.
        functionModule._PurchaseChequeData.PurchaseChequeMode = False
        WhileOpen(Of frmdothepayment)(Sub() f.DoThePaymentToolStripMenuItem.PerformClick(),
            Sub(d)
                ' Index 1 of the radio group is expected to come back as PaymentModeSelection "1".
                d.RadioGroup1.SelectedIndex = 1
                If cancel Then d.btnCancel.PerformClick() Else d.btnOk.PerformClick()
            End Sub)
    End Sub

    <Fact>
    Public Sub DoThePaymentPassesTheRowsOfOneSupplier()
        Using f = Report()
            Pay(f, "201 204")
            Assert.True(functionModule._PurchaseChequeData.PurchaseChequeMode)
            Assert.Equal("1", functionModule._PurchaseChequeData.PaymentModeSelection)
            Dim table = functionModule._PurchaseChequeData.PurchasePaymentTable
            ' Each row is read as "TrNo SupId Amt Status"; purchases 201 and 204 both belong to
            ' supplier 200 and are Approved.
            Assert.Equal({"201 200 500 Approved", "204 200 250 Approved"}, table.Rows.Cast(Of DataRow)().Select(Function(r) r("TrNo") & " " & r("SupId") & " " & r("Amt") & " " & r("Status")))
            ' The report is expected to hide once the payment goes ahead.
            Assert.False(f.Visible)
        End Using
    End Sub

    <Theory>
    <InlineData("200", "Kindly Do The Approval Than Proceed The Payment" & vbCrLf & "Trno : 200", False)>
    <InlineData("201 202", "Already Payment Done" & vbCrLf & "Trno : 202", False)>
    <InlineData("201 203", "We Can not able to do the payment for mulitple Supplier", False)>
    <InlineData("201 204", "", True)>
    Public Sub DoThePaymentRefuses(ByVal ids As String, ByVal message As String, ByVal cancel As Boolean)
        Using f = Report()
            Pay(f, ids, cancel)
            Assert.StartsWith(message, LastMessage())
            Assert.False(functionModule._PurchaseChequeData.PurchaseChequeMode)
            Assert.True(f.Visible)
        End Using
    End Sub
End Class
