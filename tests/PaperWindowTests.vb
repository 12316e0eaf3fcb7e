Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports Newtonsoft.Json.Linq

''' <summary>
''' xunit makes a new instance for each test and calls Dispose after it, so each test starts from a
''' freshly shown PfrmMain.
''' </summary>
Public Class PaperWindowTests
    Implements IDisposable
    Private ReadOnly main As PfrmMain

    Public Sub New()
        StartUp.LoadDetails()
        main = New PfrmMain
        main.Show()
    End Sub

    ' Hidden, not closed: closing PfrmMain ends the program.
    Public Sub Dispose() Implements IDisposable.Dispose
        main.Hide()
    End Sub

    <Fact>
    Public Sub StartShowsStatusBarItems()
        Assert.Equal(M_Details.SoftwareVersion, main.BarStaticItem1.Caption)
        Assert.Equal("1-Demo Company", main.BarStaticItem2.Caption)
        Assert.Equal("1-Main Branch", main.BarStaticItem3.Caption)
        Assert.Equal("1-admin", main.BarStaticItem4.Caption)
        Assert.Equal(Date.Today, CDate(main.BarStaticItem5.Caption).Date)
    End Sub

    <Fact>
    Public Sub MagazineCreatesAndUpdatesPapers()
        ' 9 is the PaperRequest number that Rows reads the papers back with; deletes is False, so
        ' the updated paper is left stored.
        WhileOpen(Of frmmagazine)(Sub() Click(main.lblbtnmagazine),
            Sub(f) CreateUpdateDelete(f.GridControl1, f.txtpaperid, f.txtpapername, f.chkactive, f.btnsave, 9, "name", "active", False))
    End Sub

    <Fact>
    Public Sub AreasAndEmployeesAreCreatedUpdatedAndDeleted()
        WhileOpen(Of frmAreaMaster)(Sub() Click(main.lblbtnareaemp),
            Sub(f)
                ' Areas are read back with PaperRequest 1 and employees with 5; both are deleted
                ' at the end of the run.
                CreateUpdateDelete(f.GridControl2, f.txtareaid, f.txtareaname, f.chkactive, f.btnasave, 1, "areaname", "active", True)
                ' The employee fields are on the second tab page, which is selected before they
                ' are used.
                f.XtraTabControl1.SelectedTabPage = f.XtraTabPage2
                CreateUpdateDelete(f.GridControlemp, f.txtempid, f.txtempname, f.chkempactive, f.btnesave, 5, "empname", "empactive", True)
                ' An existing employee row is loaded and its id is replaced by "x"; the message
                ' shown on saving is expected to quote that value.
                ClickRow(f.GridControlemp, "empname", "Raju")
                f.txtempid.Text = "x"
                f.btnesave.PerformClick()
                Assert.Contains("""x""", LastMessage())
            End Sub)
    End Sub

    <Theory>
    <InlineData("lblbtnMaster", "Master")>
    <InlineData("lblbtngenerateinvoice", "Generate Invoice")>
    <InlineData("barbtnuser", "User Master")>
    <InlineData("barbtnchequeprint", "Cheque Print")>
    Public Sub MenuOpensItsWindow(ByVal item As String, ByVal title As String)
        ' Each menu member is looked up by name as a non-public instance property (a WithEvents
        ' member), so InlineData can name it as a string.
        Dim menu = GetType(PfrmMain).GetProperty(item, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(main)
        ' menu is an Object, so PerformClick is late bound for a BarItem, and any other control is
        ' clicked by raising OnClick.
        WhileOpen(Of Form)(Sub() If TypeOf menu Is DevExpress.XtraBars.BarItem Then menu.PerformClick() Else Click(menu),
                           Sub(f) Assert.Equal(title, f.Text))
    End Sub

    <Fact>
    Public Sub ReportDesignOpensModeless()
        ' A modal window would still be open when the 2 s guard fires and would be closed by it,
        ' so the single window left shows the design window opened modeless.
        Dim design = Opens(Sub() main.barprepdesign.PerformClick()).Single()
        Assert.IsType(Of frmreportdesign)(design)
        Assert.True(design.Visible)
        design.Close()
    End Sub

    ' The windows a click leaves open; one still modal after 2 s is closed, so it is not among them.
    Private Shared Function Opens(ByVal clickItem As Action) As List(Of Form)
        Dim before = Application.OpenForms.Cast(Of Form)().ToList()
        Using guard As New Timer With {.Interval = 2000, .Enabled = True}
            ' Closing every window that is new since the snapshot ends a modal ShowDialog, which
            ' lets clickItem return.
            AddHandler guard.Tick, Sub() Application.OpenForms.Cast(Of Form)().Except(before).ToList().ForEach(Sub(f) f.Close())
            clickItem()
        End Using
        Return Application.OpenForms.Cast(Of Form)().Except(before).ToList()
    End Function

    ' An empty name sends nothing; a new row (its name holding & and #) is stored inactive; a row click loads it for Update,
    ' which stores the new name, active; the Delete key removes it after a Yes.
    Private Shared Sub CreateUpdateDelete(ByVal grid As GridControl, ByVal id As TextEdit, ByVal name As TextEdit, ByVal active As CheckEdit, ByVal save As SimpleButton,
                                          ByVal list As Integer, ByVal nameField As String, ByVal activeField As String, ByVal deletes As Boolean)
        ' The server's row count is taken first, so a save with an empty name can be shown to add
        ' nothing.
        Dim before = Rows(list).Count
        save.PerformClick()
        Assert.Equal(before, Rows(list).Count)
        ' The GUID makes the name unique to this run, and & and # carry meaning in a URL query, so
        ' the name checks that they are stored as typed.
        Dim text = "Test & Co #" & Guid.NewGuid().ToString("N")
        name.Text = text
        active.CheckState = CheckState.Unchecked
        save.PerformClick()
        ' Single fails if the name was stored twice or stored altered; an unchecked box is
        ' expected to be stored as "0".
        Assert.Equal("0", Rows(list).Single(Function(r) r(nameField).ToString() = text)(activeField).ToString())
        Dim view = DirectCast(grid.MainView, Views.Grid.GridView)
        ' The grid is expected to show that stored "0" as "In-Active".
        Assert.Equal("In-Active", CellText(grid, RowOf(grid, nameField, text), view.Columns.First(Function(c) c.FieldName = activeField)))
        ' Clicking the row loads it into the fields and switches the save button to Update.
        ClickRow(grid, nameField, text)
        Assert.Equal("Update", save.Text)
        Assert.Equal(text, name.Text)
        Assert.Equal(CheckState.Unchecked, active.CheckState)
        ' The id is kept because the name changes next, and the row is found again by id.
        Dim rowId = id.Text
        name.Text = text & " 2"
        active.CheckState = CheckState.Checked
        save.PerformClick()
        Dim row = Rows(list).Single(Function(r) r("id").ToString() = rowId)
        Assert.Equal(text & " 2", row(nameField).ToString())
        Assert.Equal("1", row(activeField).ToString())
        ' After an update the button is expected to go back to Save.
        Assert.Equal("Save", save.Text)
        If Not deletes Then Return
        ClickRow(grid, nameField, text & " 2")
        ' Yes is queued before the key press, because Ui's timer answers the confirmation while
        ' the delete waits on it.
        Answer(DialogResult.Yes)
        PressKey(grid, Keys.Delete)
        Assert.Equal("Are you Want to delete? " & text & " 2", LastMessage())
        Assert.DoesNotContain(Rows(list), Function(r) r("id").ToString() = rowId)
    End Sub

    Private Shared Sub ClickRow(ByVal grid As GridControl, ByVal field As String, ByVal value As String)
        ClickCell(grid, RowOf(grid, field, value), Nothing)
    End Sub

    Private Shared Function RowOf(ByVal grid As GridControl, ByVal field As String, ByVal value As String) As Integer
        Dim view = DirectCast(grid.MainView, Views.Grid.GridView)
        ' Row handles 0 to 9999 are tried in order and the first whose field equals value is
        ' returned; First throws when none matches.
        Return Enumerable.Range(0, 10000).First(Function(h) CStr(view.GetRowCellValue(h, field)) = value)
    End Function

    Private Shared Function Rows(ByVal request As Integer) As JArray
        ' The JSON reply's "Data" member is converted to the JArray of stored rows for that
        ' PaperRequest number.
        Return JObject.Parse(New Net.WebClient().DownloadString(M_Details.LinkAjaxRequest & "PaperRequest=" & request))("Data")
    End Function
End Class
