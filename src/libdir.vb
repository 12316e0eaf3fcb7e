' Builds and holds the program's shared in-memory tables: empty DataTable schemas for a shop-wise
' paper grid and three invoice-style grids, an XML-backed list of caption/value admin settings,
' and five lookup tables filled from JSON web responses. All of them live in module-level
' properties or in shared fields of _JsonPaper, so every caller reads and replaces the same
' instances. Each Create function rebuilds its table from scratch, discarding earlier rows.
' CreateReadAdminSettings must run before ReadAdmsettingsdt or UpdateTable can see saved settings,
' and ReadAdmsettingsdt is what sets _invoiceNo. The get*Info functions download JSON from
' M_Details.LinkAjaxRequest with a request number appended, replace one _JsonPaper table, and
' report the outcome as a Boolean.
Imports System.IO
Imports System.Net
Imports DevExpress.XtraEditors
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Module libdir
    ''' <summary>
    ''' Shared fields belong to the type, not to any instance, so these five tables act as globals;
    ''' the get*Info functions replace them wholesale rather than filling them.
    ''' </summary>
    Public Structure _JsonPaper
        Public Shared AreaTable As New DataTable
        Public Shared EmpTable As New DataTable
        Public Shared PaperTable As New DataTable
        Public Shared ShopTable As New DataTable
        Public Shared ShopTableDtl As New DataTable

    End Structure
    Public Class _menuInfo
        Public Property supplierId As Integer
        Public Property supplierName As String
        Public Property status As Integer
    End Class
    Public Class _commonData
        Public Property id As Integer
        Public Property areaname As String
        Public Property active As Integer

    End Class
    Public Class _empData
        Public Property id As Integer
        Public Property empname As String
        Public Property emphp As String
        Public Property empaddress As String
        Public Property empnational As String
        Public Property empactive As String
    End Class
    Public Class _paperData
        Public Property id As Integer
        Public Property name As String
        Public Property shortname As String
        Public Property ratemonfr As String
        Public Property ratesat As String
        Public Property ratesun As String
        Public Property cost As String
        Public Property active As Integer
    End Class
    Public Class _shopData
        Public Property id As Integer
        Public Property name As String
        Public Property shortname As String
        Public Property telephone As String
        Public Property handphone As String
        Public Property collectionboy As String
        Public Property areacode As String
        Public Property address As String
        Public Property stopprint As String
        Public Property billmonthly As String
        Public Property active As Integer
    End Class
    ''' <summary>
    ''' The quantity and rate fields here are typed as String, so callers must parse them before
    ''' doing arithmetic.
    ''' </summary>
    Public Class _shopDataDtl
        Public Property id As Integer
        Public Property shopid As String
        Public Property paperid As String
        Public Property rate As String
        Public Property mon As String
        Public Property tue As String
        Public Property wed As String
        Public Property thu As String
        Public Property fri As String
        Public Property sat As String
        Public Property sun As String
        Public Property ratesat As String
        Public Property ratesun As String
        Public Property active As Integer
    End Class
    ''' <summary>
    ''' CreateTable replaces this instance, so any reference taken before that call keeps pointing
    ''' at the old table.
    ''' </summary>
    Public Property GridDatatable As New DataTable
    Public Property GridDatatableInvoice As New DataTable
    ''' <summary>
    ''' Returns the newly built, empty table and also stores it in GridDatatable; any exception
    ''' yields Nothing instead of a table.
    ''' </summary>
    Public Function CreateTable() As DataTable
        Try
            GridDatatable = New DataTable
            GridDatatable.TableName = "ShopWise"
            GridDatatable.Columns.Add("Id", GetType(Integer))
            GridDatatable.Columns.Add("PaperId", GetType(Integer))
            GridDatatable.Columns.Add("ShopId", GetType(Integer))
            GridDatatable.Columns.Add("ShopName", GetType(String))
            GridDatatable.Columns.Add("Papername", GetType(String))
            ' A row added without day values gets 1 in every day column, and the three rate
            ' columns below default to 2.
            GridDatatable.Columns.Add("PaperMon", GetType(Integer)).DefaultValue = 1
            GridDatatable.Columns.Add("PaperTue", GetType(Integer)).DefaultValue = 1
            GridDatatable.Columns.Add("PaperWed", GetType(Integer)).DefaultValue = 1
            GridDatatable.Columns.Add("PaperThu", GetType(Integer)).DefaultValue = 1
            GridDatatable.Columns.Add("PaperFri", GetType(Integer)).DefaultValue = 1
            GridDatatable.Columns.Add("PaperSat", GetType(Integer)).DefaultValue = 1
            GridDatatable.Columns.Add("PaperSun", GetType(Integer)).DefaultValue = 1
            GridDatatable.Columns.Add("PaperSatRate", GetType(Decimal)).DefaultValue = 2
            GridDatatable.Columns.Add("PaperSunRate", GetType(Decimal)).DefaultValue = 2
            GridDatatable.Columns.Add("PaperRate", GetType(Decimal)).DefaultValue = 2
            Return GridDatatable
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Same column layout as CreateTable1 and CreateTable2; only the table name and the property it
    ''' is stored in differ.
    ''' </summary>
    Public Function CreateTableInvoice() As DataTable
        Try
            GridDatatableInvoice = New DataTable
            GridDatatableInvoice.TableName = "DataTable1"
            GridDatatableInvoice.Columns.Add("Id", GetType(Integer))
            GridDatatableInvoice.Columns.Add("Invoice", GetType(Integer))
            GridDatatableInvoice.Columns.Add("ShopName", GetType(String))
            GridDatatableInvoice.Columns.Add("PaperId", GetType(Integer))
            GridDatatableInvoice.Columns.Add("ShopId", GetType(Integer))
            GridDatatableInvoice.Columns.Add("PaperName", GetType(String))
            GridDatatableInvoice.Columns.Add("PaperQty", GetType(Integer)).DefaultValue = 1
            GridDatatableInvoice.Columns.Add("PaperRate", GetType(Decimal)).DefaultValue = 0
            GridDatatableInvoice.Columns.Add("PaperAmt", GetType(Decimal)).DefaultValue = 0
            ' The default is fixed when the table is built, so every row added later gets the
            ' creation time, not the moment it was added.
            GridDatatableInvoice.Columns.Add("PaperInvoiceDate", GetType(DateTime)).DefaultValue = DateTime.Now.ToString()
            Return GridDatatableInvoice
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    Public Property DatTab1 As DataTable = New DataTable
    Public Property DatTab2 As DataTable = New DataTable
    ''' <summary>
    ''' CreateTable1 and CreateTable2 differ only in target property and table name, so a schema
    ''' change to one usually belongs in the other as well.
    ''' </summary>
    Public Function CreateTable1() As DataTable
        Try
            DatTab1 = New DataTable
            DatTab1.TableName = "Table1"
            DatTab1.Columns.Add("Id", GetType(Integer))
            DatTab1.Columns.Add("Invoice", GetType(Integer))
            DatTab1.Columns.Add("ShopName", GetType(String))
            DatTab1.Columns.Add("PaperId", GetType(Integer))
            DatTab1.Columns.Add("ShopId", GetType(Integer))
            DatTab1.Columns.Add("PaperName", GetType(String))
            DatTab1.Columns.Add("PaperQty", GetType(Integer)).DefaultValue = 1
            DatTab1.Columns.Add("PaperRate", GetType(Decimal)).DefaultValue = 0
            DatTab1.Columns.Add("PaperAmt", GetType(Decimal)).DefaultValue = 0
            DatTab1.Columns.Add("PaperInvoiceDate", GetType(DateTime)).DefaultValue = DateTime.Now.ToString()
            Return DatTab1
        Catch ex As Exception

           Return Nothing
        End Try
    End Function
    Public Function CreateTable2() As DataTable
        Try
            DatTab2 = New DataTable
            DatTab2.TableName = "Table2"
            DatTab2.Columns.Add("Id", GetType(Integer))
            DatTab2.Columns.Add("Invoice", GetType(Integer))
            DatTab2.Columns.Add("ShopName", GetType(String))
            DatTab2.Columns.Add("PaperId", GetType(Integer))
            DatTab2.Columns.Add("ShopId", GetType(Integer))
            DatTab2.Columns.Add("PaperName", GetType(String))
            DatTab2.Columns.Add("PaperQty", GetType(Integer)).DefaultValue = 1
            DatTab2.Columns.Add("PaperRate", GetType(Decimal)).DefaultValue = 0
            DatTab2.Columns.Add("PaperAmt", GetType(Decimal)).DefaultValue = 0
            DatTab2.Columns.Add("PaperInvoiceDate", GetType(DateTime)).DefaultValue = DateTime.Now.ToString()
            Return DatTab2
        Catch ex As Exception

            Return Nothing
        End Try
    End Function
    Public Property Admsettingsdt As DataTable = New DataTable
    ''' <summary>
    ''' Loads saved settings from Settings\Admsettingsdt.xml under M_Details.AppPath, or creates
    ''' that file from the empty table on first run; returns False only if building, reading or
    ''' writing throws.
    ''' </summary>
    Public Function CreateReadAdminSettings() As Boolean
        Try
            Admsettingsdt = New DataTable
            Admsettingsdt.TableName = "AdmSettings"
            Admsettingsdt.Columns.Add("Caption", GetType(String))
            Admsettingsdt.Columns.Add("Value", GetType(String))
            ' AutoIncrement = 1 converts to True, so a row added without an AdmID, as UpdateTable
            ' does, gets the next number.
            Admsettingsdt.Columns.Add("AdmID", GetType(Integer)).AutoIncrement = 1
            If File.Exists(M_Details.AppPath + "\Settings\Admsettingsdt.xml") Then
                Admsettingsdt.ReadXml(M_Details.AppPath + "\Settings\Admsettingsdt.xml")
                ' The outcome of ReadAdmsettingsdt does not affect this function's return value;
                ' it is called here for its effect of setting _invoiceNo.
                If ReadAdmsettingsdt() = False Then
                End If
            Else
                ' If the Settings folder does not exist, this write throws and the function
                ' returns False.
                Admsettingsdt.WriteXml((M_Details.AppPath + "\Settings\Admsettingsdt.xml"))
            End If
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Looks up the "Invoice" caption and copies its value into _invoiceNo; with no rows or no such
    ''' caption, _invoiceNo keeps its current value (0 at start).
    ''' </summary>
    Public Function ReadAdmsettingsdt() As Boolean
        Try
            If Admsettingsdt.Rows.Count > 0 Then
                ' Only the first matching row is used if the caption appears more than once.
                Dim dr = Admsettingsdt.AsEnumerable().Where(Function(dtrow) dtrow("Caption") = "Invoice")
                If dr.Any Then
                    If dr(0)("Value") Is DBNull.Value Then
                        _invoiceNo = 0
                    Else
                        ' A stored value of "42" gives 42; non-numeric text throws, the function
                        ' returns False and _invoiceNo is left unchanged.
                        _invoiceNo = CType(dr(0)("Value"), Integer)
                    End If
                End If
            End If
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Inserts or updates one caption/value pair in dt and saves it immediately; on failure the
    ''' exception text goes back through ErrorMsg.
    ''' </summary>
    Public Function UpdateTable(ByVal dt As DataTable, ByVal caption As String, ByVal value As String, ByRef ErrorMsg As String) As Boolean
        Try
            Dim dr = dt.AsEnumerable().Where(Function(dtrows) dtrows("Caption") = caption)
            If dr.Any Then
                dr(0).Item("Value") = value
            Else
                ' Values fill columns in order, so this sets Caption and Value and leaves AdmID to
                ' auto-increment.
                dt.Rows.Add(caption, value)
            End If
            ' Accepting changes first marks every row as unchanged in the table kept in memory.
            dt.AcceptChanges()
            ' Always writes to the admin settings file whichever table dt is, including the schema
            ' so column types survive the next ReadXml.
            dt.WriteXml((M_Details.AppPath + "\Settings\Admsettingsdt.xml"), XmlWriteMode.WriteSchema, True)
            Return True
        Catch ex As Exception
            ErrorMsg = ex.Message
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Set only by ReadAdmsettingsdt in this module; it stays 0 until a numeric "Invoice" setting
    ''' has been read.
    ''' </summary>
    Public Property _invoiceNo As Integer = 0
    ''' <summary>
    ''' Fetches the area list as JSON and replaces _JsonPaper.AreaTable with the "Data" array
    ''' converted to a DataTable.
    ''' </summary>
    Public Function getAreaInfo() As Boolean
        Try
            _JsonPaper.AreaTable.TableName = "AreaTable"
            Dim strData = ""
            ' Sets TLS 1.2 for the whole process before the request goes out.
            ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12
            Dim webClientData As New System.Net.WebClient
            ' The request number is appended directly, so LinkAjaxRequest must already end ready
            ' for a query parameter, for example with "?" or "&".
            strData = webClientData.DownloadString(M_Details.LinkAjaxRequest & "PaperRequest=1")
            Dim results = JObject.Parse(strData)
            Dim erpsuccess = results("Success").ToString()
            ' A JSON true in Success gives the text "True" and passes; a JSON string "true" gives
            ' "true" and takes the False branch.
            If erpsuccess = "True" Then
                _JsonPaper.AreaTable = results("Data").ToObject(Of DataTable)
                ' Both paths inside this branch end in True, so an empty Data array still counts
                ' as success; only a Success value other than "True" or an exception returns
                ' False.
                If _JsonPaper.AreaTable.Rows.Count > 0 Then
                    Return True
                End If
            Else
                Return False
            End If
            Return True
        Catch ex As Exception
            ' Network errors, invalid JSON or a missing Success key all end here: the message is
            ' shown and the previous table is kept.
            XtraMessageBox.Show(ex.Message, "Msg", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Same flow as getAreaInfo with request number 5, replacing _JsonPaper.EmpTable.
    ''' </summary>
    Public Function getEmpInfo() As Boolean
        Try
            _JsonPaper.EmpTable.TableName = "EmpTable"
            Dim strData = ""
            ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12
            Dim webClientData As New System.Net.WebClient
            strData = webClientData.DownloadString(M_Details.LinkAjaxRequest & "PaperRequest=5")
            Dim results = JObject.Parse(strData)
            Dim erpsuccess = results("Success").ToString()
            If erpsuccess = "True" Then
                _JsonPaper.EmpTable = results("Data").ToObject(Of DataTable)
                If _JsonPaper.EmpTable.Rows.Count > 0 Then
                    Return True
                End If
            Else
                Return False
            End If
            Return True
        Catch ex As Exception
            XtraMessageBox.Show(ex.Message, "Msg", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Same flow as getAreaInfo with request number 9, replacing _JsonPaper.PaperTable.
    ''' </summary>
    Public Function getPaperInfo() As Boolean
        Try
            _JsonPaper.PaperTable.TableName = "PaperTable"
            Dim strData = ""
            ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12
            Dim webClientData As New System.Net.WebClient
            strData = webClientData.DownloadString(M_Details.LinkAjaxRequest & "PaperRequest=9")
            Dim results = JObject.Parse(strData)
            Dim erpsuccess = results("Success").ToString()
            If erpsuccess = "True" Then
                _JsonPaper.PaperTable = results("Data").ToObject(Of DataTable)
                If _JsonPaper.PaperTable.Rows.Count > 0 Then
                    Return True
                End If
            Else
                Return False
            End If
            Return True
        Catch ex As Exception
            XtraMessageBox.Show(ex.Message, "Msg", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Same flow as getAreaInfo with request number 13, replacing _JsonPaper.ShopTable.
    ''' </summary>
    Public Function getShopInfo() As Boolean
        Try
            _JsonPaper.ShopTable.TableName = "ShopTable"
            Dim strData = ""
            ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12
            Dim webClientData As New System.Net.WebClient
            strData = webClientData.DownloadString(M_Details.LinkAjaxRequest & "PaperRequest=13")
            Dim results = JObject.Parse(strData)
            Dim erpsuccess = results("Success").ToString()
            If erpsuccess = "True" Then
                _JsonPaper.ShopTable = results("Data").ToObject(Of DataTable)
                If _JsonPaper.ShopTable.Rows.Count > 0 Then
                    Return True
                End If
            Else
                Return False
            End If
            Return True
        Catch ex As Exception
            XtraMessageBox.Show(ex.Message, "Msg", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Same flow as getAreaInfo with request number 17, replacing _JsonPaper.ShopTableDtl.
    ''' </summary>
    Public Function getShopDtlInfo() As Boolean
        Try
            _JsonPaper.ShopTableDtl.TableName = "ShopTableDtl"
            Dim strData = ""
            ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12
            Dim webClientData As New System.Net.WebClient
            strData = webClientData.DownloadString(M_Details.LinkAjaxRequest & "PaperRequest=17")
            Dim results = JObject.Parse(strData)
            Dim erpsuccess = results("Success").ToString()
            If erpsuccess = "True" Then
                _JsonPaper.ShopTableDtl = results("Data").ToObject(Of DataTable)
                If _JsonPaper.ShopTableDtl.Rows.Count > 0 Then
                    Return True
                End If
            Else
                Return False
            End If
            Return True
        Catch ex As Exception
            XtraMessageBox.Show(ex.Message, "Msg", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End Try
    End Function
End Module
