Imports System.IO

''' <summary>
''' Tests library calls of the program: bill preview, table builders, the admin settings file and
''' shop data from the server. xUnit builds a new instance for each test, so the constructor gives
''' every test its own temp program folder with Reports and Settings and points M_Details.AppPath at
''' it. Dispose calls StartUp.LoadDetails again and deletes that folder with all its files.
''' </summary>
Public Class LibraryCallTests
    Implements IDisposable
    ''' <summary>
    ''' One unique folder per instance, and so per test.
    ''' </summary>
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"))

    ' The program's folder is a temp folder with Reports and Settings.
    Public Sub New()
        StartUp.LoadDetails()
        Directory.CreateDirectory(Path.Combine(folder, "Reports"))
        Directory.CreateDirectory(Path.Combine(folder, "Settings"))
        M_Details.AppPath = folder
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        StartUp.LoadDetails()
        Directory.Delete(folder, True)
    End Sub

    <Theory>
    <InlineData("A4", "TAX INVOICE", "Tan Trading")>
    <InlineData("Plain", "INVOICE", "012-3456789")>
    Public Sub BillPreviewShowsTheSaleInTheProfileLayout(ByVal profile As String, ByVal heading As String, ByVal customer As String)
        ' Only the A4 profile has a layout file, which sets the heading to TAX INVOICE and binds
        ' label6 to the customer name; the Plain profile has none, so it shows INVOICE and the
        ' mobile number.
        File.WriteAllText(Path.Combine(folder, "Reports", "A4"), "label3.Text=TAX INVOICE" & vbLf & "label6.Binding=Customer.CU_Name")
        Dim ds As New DataSet
        ' ReadXml builds three tables from the repeated elements: Sales_Master, Sales_Items with
        ' two rows and Customer.
        ds.ReadXml(New StringReader("<Sale><Sales_Master><Sal_BillNo>B-17</Sal_BillNo><Sal_NetAmt>12.50</Sal_NetAmt></Sales_Master>" &
            "<Sales_Items><SNo>1</SNo><MaterialName>Pen</MaterialName></Sales_Items><Sales_Items><SNo>2</SNo><MaterialName>Ink</MaterialName></Sales_Items>" &
            "<Customer><CU_Name>Tan Trading</CU_Name><CU_address>1 Jalan Dua</CU_address><CU_MobileNo>012-3456789</CU_MobileNo></Customer></Sale>"))
        Dim err = ""
        Dim printed = False
        WhileOpen(Of Form)(Sub() printed = New clsBillPrint().Billa4Print(ds, err, profile),
            Sub(f)
                Assert.Equal("Preview", f.Text)
                ' The preview window's Tag holds the report, so its cells can be read by row.
                Dim rpt = DirectCast(f.Tag, Billing_rpt)
                Assert.Equal(heading, rpt.DisplayText(rpt.label3, 0))
                Assert.Equal(customer, rpt.DisplayText(rpt.label6, 0))
                Assert.Equal("1 Jalan Dua", rpt.DisplayText(rpt.label5, 0))
                Assert.Equal("B-17", rpt.DisplayText(rpt.tableCell2, 0))
                Assert.Equal("12.50", rpt.DisplayText(rpt.tableCell32, 0))
                ' Row index 1 is the second item, Ink.
                Assert.Equal("Ink", rpt.DisplayText(rpt.tableCell19, 1))
            End Sub)
        Assert.True(printed)
    End Sub

    <Fact>
    Public Sub TablesHaveTheirColumnsAndDefaults()
        Dim shop = CreateTable()
        Assert.Equal("ShopWise: Id PaperId ShopId ShopName Papername PaperMon PaperTue PaperWed PaperThu PaperFri PaperSat PaperSun PaperSatRate PaperSunRate PaperRate", Columns(shop))
        ' A new row gives empty values for Id through Papername, 1 for each of the seven day
        ' columns and 2 for PaperSatRate, PaperSunRate and PaperRate.
        Assert.Equal(",,,,,1,1,1,1,1,1,1,2,2,2", String.Join(",", shop.Rows.Add().ItemArray))
        For Each t In {CreateTableInvoice(), CreateTable1(), CreateTable2()}
            Assert.EndsWith(": Id Invoice ShopName PaperId ShopId PaperName PaperQty PaperRate PaperAmt PaperInvoiceDate", Columns(t))
            Dim row = t.Rows.Add()
            ' The first nine values are six empty ones for Id through PaperName, then PaperQty 1,
            ' PaperRate 0 and PaperAmt 0.
            Assert.Equal(",,,,,,1,0,0", String.Join(",", row.ItemArray.Take(9)))
            ' The date default is the time the row was added, so it must fall within the last
            ' minute.
            Assert.InRange(CDate(row("PaperInvoiceDate")), Now.AddMinutes(-1), Now)
        Next
        Assert.Equal({"DataTable1", "Table1", "Table2"}, {GridDatatableInvoice.TableName, DatTab1.TableName, DatTab2.TableName})
    End Sub

    <Fact>
    Public Sub InvoiceSettingIsSavedAndReadBack()
        Assert.True(CreateReadAdminSettings())
        Assert.True(File.Exists(Path.Combine(folder, "Settings", "Admsettingsdt.xml")))
        Dim err = ""
        ' Writing 41 and then 42 must leave one row holding 42, showing that UpdateTable
        ' overwrites the Invoice setting rather than adding a row.
        Assert.True(UpdateTable(Admsettingsdt, "Invoice", "41", err))
        Assert.True(UpdateTable(Admsettingsdt, "Invoice", "42", err))
        ' Zeroed so that the 42 checked below can only come from reading the file back.
        _invoiceNo = 0
        Assert.True(CreateReadAdminSettings())
        Assert.Equal(42, _invoiceNo)
        Assert.Equal(1, Admsettingsdt.Rows.Count)
    End Sub

    <Fact>
    Public Sub ShopsAndShopDetailsComeFromTheServer()
        Assert.True(getShopInfo())
        Assert.True(getShopDtlInfo())
        ' Select filters on the id column, and (0) takes the first match, which throws if there is
        ' none.
        Assert.Equal("101|Kedai Ali|ALI|03-5550101|012-5550101|Raju|7|1 Jalan Satu|0|1|1", String.Join("|", _JsonPaper.ShopTable.Select("id = 101")(0).ItemArray))
        Assert.Equal("111|101|3|1.20|2|2|2|2|2|1|0|1.50|2.00|1", String.Join("|", _JsonPaper.ShopTableDtl.Select("id = 111")(0).ItemArray))
    End Sub

    Private Shared Function Columns(ByVal t As DataTable) As String
        Return t.TableName & ": " & String.Join(" ", t.Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName))
    End Function
End Class
