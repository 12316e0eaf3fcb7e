''' <summary>
''' Stands in for the program's JSON server (M_Details.LinkAjaxRequest and LinkPurRequest), which is
''' not part of the project. Usage: mono AjaxServer.exe &lt;port&gt; &lt;data.xml&gt;. It answers on
''' http://127.0.0.1:&lt;port&gt;/ (any path) by the query's request key, keeps every table in a DataSet
''' read from the XML file and written back after each change, and keeps uploaded client files in
''' the folder &lt;data.xml&gt;.files, served on GET /files/&lt;clientId&gt;/&lt;file name&gt;.
''' </summary>
Module AjaxServer
    Dim ds As New DataSet("ServerData")
    Dim dataFile As String
    Dim filesDir As String

    Sub Main(ByVal args() As String)
        dataFile = Path.GetFullPath(args(1))
        filesDir = dataFile & ".files"
        ds.Locale = CultureInfo.InvariantCulture
        ' "name" is a text column, "name:Int32" or "name:Decimal" a typed one.
        AddTable("Areas", "id:Int32 areaname active created")
        AddTable("Employees", "id:Int32 empname emphp empaddress empnational empactive created")
        AddTable("Papers", "id:Int32 name shortname ratemonfr ratesat ratesun cost active")
        AddTable("Shops", "id:Int32 name shortname telephone handphone collectionboy areacode address stopprint billmonthly active")
        AddTable("ShopDetails", "id:Int32 shopid paperid rate mon tue wed thu fri sat sun ratesat ratesun active")
        AddTable("Clients", "dcm_id:Int32 dcm_code dcm_name dcm_ic dcm_phone dcm_email dcm_address dcm_veichleinfo dcm_insuraneno dcm_fileno dcm_fileopendate dcm_accidentdate dcm_fileclosedate dcm_court dcm_active:Int32 dcm_otherinfo dcm_difence1 dcm_difence2 dcm_agent dcm_comid:Int32 dcm_locid:Int32")
        AddTable("Agents", "Id MenuName")
        AddTable("Insurers", "Id MenuName")
        AddTable("Ledgers", "ledgerId:Int32 ledgerrefId ledgerName ledgeropenDate ledgeropenbal:Decimal dcm_code")
        AddTable("LedgerEntries", "J_ID:Int32 ledgerId:Int32 HEAD_NAME DESCRIP ENTRY_DATE Debit:Decimal Credit:Decimal BillNo JModeStatus")
        AddTable("ClientFiles", "Id:Int32 ClientId Title FileName")
        AddTable("Payees", "Id PayeeName")
        AddTable("Purchases", "pim_id:Int32 pim_sup_id pim_pur_invno pim_inv_date pim_rec_date pim_pur_amt:Decimal pim_pur_returnamt:Decimal pim_pur_balamt:Decimal pim_pur_status PaymentStatus pim_pay_type pim_pur_notes pim_pur_userid BranchComId BranchLocId")
        AddTable("PurchaseFiles", "trid suppcode path")
        If File.Exists(dataFile) Then
            ds.ReadXml(dataFile, XmlReadMode.IgnoreSchema)
            ds.AcceptChanges()
        Else
            Save()
        End If

        Dim listener As New HttpListener
        listener.Prefixes.Add("http://127.0.0.1:" & args(0) & "/")
        listener.Start()
        Console.WriteLine("Serving " & dataFile & " on http://127.0.0.1:" & args(0) & "/")
        Do
            Dim ctx = listener.GetContext()
            Try
                Handle(ctx)
            Catch ex As Exception
                Console.WriteLine(ex.Message)
            End Try
        Loop
    End Sub

    Sub AddTable(ByVal name As String, ByVal columns As String)
        Dim table = ds.Tables.Add(name)
        For Each c In columns.Split(" "c)
            Dim p = c.Split(":"c)
            table.Columns.Add(p(0), Type.GetType("System." & If(p.Length > 1, p(1), "String")))
        Next
    End Sub

    Sub Save()
        ds.WriteXml(dataFile, XmlWriteMode.WriteSchema)
        ds.AcceptChanges()
    End Sub

    Sub Handle(ByVal ctx As HttpListenerContext)
        ' The query as received: split on "&", each value unescaped (the program escapes its JSON).
        Dim raw = ctx.Request.RawUrl
        Dim q As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        If raw.Contains("?") Then
            For Each part In raw.Substring(raw.IndexOf("?"c) + 1).Split("&"c)
                Dim eq = part.IndexOf("="c)
                If eq > 0 Then q(part.Substring(0, eq)) = Uri.UnescapeDataString(part.Substring(eq + 1))
            Next
        End If
        Dim body As New MemoryStream
        ctx.Request.InputStream.CopyTo(body)
        Dim urlPath = Uri.UnescapeDataString(raw.Split("?"c)(0))

        If urlPath.StartsWith("/files/") AndAlso q.Count = 0 Then
            Dim f = Path.Combine(filesDir, urlPath.Substring(7))
            If File.Exists(f) Then
                Send(ctx, File.ReadAllBytes(f), "application/octet-stream")
            Else
                ctx.Response.StatusCode = 404
                ctx.Response.Close()
            End If
            Return
        End If

        Dim req = ""
        For Each k In {"AjaxRequest", "PaperRequest", "AjaxPayRec", "SalesRequest", "PurRequest"}
            If q.ContainsKey(k) Then
                req = k & "=" & q(k)
                Exit For
            End If
        Next
        Dim json = If(q.ContainsKey("json"), q("json"), Encoding.UTF8.GetString(body.ToArray()))
        Dim answer As New JObject
        answer("Success") = True
        answer("Message") = "Done"
        Try
            Select Case req
                Case "PaperRequest=1" : answer("Data") = Rows(T("Areas").Select())
                Case "PaperRequest=2" : answer("Message") = Created(Create("Areas", json))
                Case "PaperRequest=3" : Update("Areas", json)
                Case "PaperRequest=4" : Row("Areas", "id", q("id")).Delete()
                Case "PaperRequest=5" : answer("Data") = Rows(T("Employees").Select())
                Case "PaperRequest=6" : answer("Message") = Created(Create("Employees", json))
                Case "PaperRequest=7" : Update("Employees", json)
                Case "PaperRequest=8" : Row("Employees", "id", q("id")).Delete()
                Case "PaperRequest=9" : answer("Data") = Rows(T("Papers").Select())
                Case "PaperRequest=10" : answer("Message") = Created(Create("Papers", json))
                Case "PaperRequest=11" : Update("Papers", json)
                Case "PaperRequest=13" : answer("Data") = Rows(T("Shops").Select())
                Case "PaperRequest=17" : answer("Data") = Rows(T("ShopDetails").Select())

                Case "AjaxRequest=7" : answer("Message") = Created(Create("Clients", json))
                Case "AjaxRequest=8" : Update("Clients", json)
                Case "AjaxRequest=9" : answer("Data") = Rows(T("Clients").Select(), "ID=dcm_id dcm_code dcm_name dcm_ic dcm_phone dcm_email")
                Case "AjaxRequest=10" : answer("ClientInfo") = Rows({Row("Clients", "dcm_id", q("id"))})
                Case "AjaxRequest=11" : answer("Data") = Rows(T("Agents").Select())
                Case "AjaxRequest=12" : answer("Data") = Rows(T("Insurers").Select())
                Case "AjaxRequest=15" : answer("MenuInfo") = Rows(T("Ledgers").Select("dcm_code = " & Lit(q("id"))), "ledgerId ledgerrefId ledgerName ledgeropenDate ledgeropenbal")

                Case "AjaxPayRec=7"
                    Dim filter = "ledgerId = " & Lit(q("ledgerId"))
                    answer("Data") = CDec(Row("Ledgers", "ledgerId", q("ledgerId"))("ledgeropenbal")) + Sum("Debit", filter) - Sum("Credit", filter)
                Case "AjaxPayRec=5"
                    answer("BankListTable") = Rows(T("LedgerEntries").Select("ledgerId = " & Lit(q("ledgerid")) & " AND ENTRY_DATE >= " & Lit(q("fromdate")) & " AND ENTRY_DATE <= " & Lit(q("todate")), "ENTRY_DATE, J_ID"), "J_ID HEAD_NAME DESCRIP ENTRY_DATE Debit Credit BillNo JModeStatus")

                Case "SalesRequest=10"
                    Dim files = Rows(T("ClientFiles").Select("ClientId = " & Lit(q("id")), "Id"), "Id FileName")
                    For Each o As JObject In files
                        o("DownLink") = "http://" & ctx.Request.Url.Authority & "/files/" & Uri.EscapeDataString(q("id")) & "/" & Uri.EscapeDataString(CStr(o("FileName")))
                    Next
                    answer("Data") = files
                Case "SalesRequest=11"
                    Directory.CreateDirectory(Path.Combine(filesDir, q("id")))
                    answer("Message") = "Folder created for client "
                Case "SalesRequest=12"
                    Dim r = Row("ClientFiles", "Id", q("id"))
                    File.Delete(Path.Combine(filesDir, CStr(r("ClientId")), CStr(r("FileName"))))
                    r.Delete()
                    answer("Message") = "File deleted for client "
                Case "SalesRequest=13"
                    ' The name may come as a Windows path: only its last part is kept.
                    Dim name = Path.GetFileName(q("filename").Replace("\", "/"))
                    Directory.CreateDirectory(Path.Combine(filesDir, q("id")))
                    File.WriteAllBytes(Path.Combine(filesDir, q("id"), name), body.ToArray())
                    Dim r = T("ClientFiles").Rows.Add(NextId("ClientFiles"), q("id"), q("title"), name)
                    answer("Message") = Created(r)

                Case "PurRequest=12"
                    Dim r = Create("Purchases", json)
                    r("pim_pur_returnamt") = 0D
                    r("pim_pur_balamt") = r("pim_pur_amt")
                    r("PaymentStatus") = "Out"
                    r("pim_pay_type") = ""
                    answer("Message") = Created(r)
                Case "PurRequest=13"
                    Dim r = Update("Purchases", json)
                    r("pim_pur_balamt") = CDec(r("pim_pur_amt")) - CDec(r("pim_pur_returnamt"))
                Case "PurRequest=14" : Row("Purchases", "pim_id", q("pim_id")).Delete()
                Case "PurRequest=16", "PurRequest=22"
                    Dim filter = "BranchComId = " & Lit(q("BranchComId")) & " AND BranchLocId = " & Lit(q("BranchLocId"))
                    If req = "PurRequest=22" Then filter &= " AND pim_inv_date >= " & Lit(q("fDate")) & " AND pim_inv_date <= " & Lit(q("tDate"))
                    Dim list = Rows(T("Purchases").Select(filter, "pim_id"), "pim_id pim_sup_id pim_pur_invno pim_inv_date pim_rec_date pim_pur_amt pim_pur_returnamt pim_pur_balamt pim_pur_status PaymentStatus pim_pay_type pim_pur_notes")
                    For Each o As JObject In list
                        Dim payee = T("Payees").Select("Id = " & Lit(o("pim_sup_id")))
                        o("SupplierName") = If(payee.Length > 0, CStr(payee(0)("PayeeName")), "")
                    Next
                    answer("Data") = list
                Case "PurRequest=17" : Row("Purchases", "pim_id", q("pim_id"))("pim_pur_status") = q("status")
                Case "PurRequest=18" : Row("Purchases", "pim_id", q("pim_id"))("pim_pay_type") = q("pim_pay_type")
                Case "PurRequest=19"
                    Dim paths As New JArray
                    For Each r In T("PurchaseFiles").Select("trid = " & Lit(q("trid")) & " AND suppcode = " & Lit(q("suppcode")))
                        paths.Add(CStr(r("path")))
                    Next
                    answer("Data") = paths
                Case "PurRequest=20" : answer("Data") = Rows(T("Payees").Select())
                Case "PurRequest=23"
                    Dim r = Row("Purchases", "pim_id", q("pim_id"))
                    r("pim_pur_returnamt") = q("pim_pur_returnamt")
                    r("pim_pur_balamt") = q("pim_pur_balamt")

                Case Else
                    Throw New Exception("Unknown request " & If(req = "", urlPath, req))
            End Select
            If ds.HasChanges() Then Save()
        Catch ex As Exception
            ds.RejectChanges()
            answer("Success") = False
            answer("Message") = ex.Message
        End Try
        Console.WriteLine(req & " " & CStr(answer("Success")) & " " & CStr(answer("Message")))
        Send(ctx, Encoding.UTF8.GetBytes(answer.ToString()), "application/json; charset=utf-8")
    End Sub

    Sub Send(ByVal ctx As HttpListenerContext, ByVal bytes() As Byte, ByVal contentType As String)
        ctx.Response.ContentType = contentType
        ctx.Response.ContentLength64 = bytes.Length
        ctx.Response.OutputStream.Write(bytes, 0, bytes.Length)
        ctx.Response.Close()
    End Sub

    Function T(ByVal name As String) As DataTable
        Return ds.Tables(name)
    End Function

    ''' <summary>
    ''' A quoted literal for a DataTable filter.
    ''' </summary>
    Function Lit(ByVal value As Object) As String
        Return "'" & CStr(value).Replace("'", "''") & "'"
    End Function

    ''' <summary>
    ''' The rows as JSON objects with the given columns ("out=column" renames), all columns when
    ''' none are given.
    ''' </summary>
    Function Rows(ByVal found() As DataRow, Optional ByVal columns As String = Nothing) As JArray
        Dim list As New JArray
        For Each r In found
            Dim o As New JObject
            Dim names = If(columns, String.Join(" ", r.Table.Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName)))
            For Each n In names.Split(" "c)
                Dim p = n.Split("="c)
                o(p(0)) = If(IsDBNull(r(p(p.Length - 1))), JValue.CreateNull(), New JValue(r(p(p.Length - 1))))
            Next
            list.Add(o)
        Next
        Return list
    End Function

    ''' <summary>
    ''' The first row whose column equals value; a failure answer when there is none.
    ''' </summary>
    Function Row(ByVal table As String, ByVal column As String, ByVal value As Object) As DataRow
        Dim found = T(table).Select(column & " = " & Lit(value))
        If found.Length = 0 Then Throw New Exception("No " & table & " row with " & column & " " & CStr(value))
        Return found(0)
    End Function

    Function NextId(ByVal table As String) As Integer
        Dim max = T(table).Compute("MAX(" & T(table).Columns(0).ColumnName & ")", "")
        Return If(IsDBNull(max), 1, CInt(max) + 1)
    End Function

    Function Sum(ByVal column As String, ByVal filter As String) As Decimal
        Dim total = T("LedgerEntries").Compute("SUM(" & column & ")", filter)
        Return If(IsDBNull(total), 0D, CDec(total))
    End Function

    Function Created(ByVal r As DataRow) As String
        Return " (new id " & CStr(r(0)) & ")"
    End Function

    ''' <summary>
    ''' Copies the JSON object's properties into the row's columns of the same names. A JSON date
    ''' (a Date property of the program's classes) is kept as dd/MM/yyyy text.
    ''' </summary>
    Sub Fill(ByVal r As DataRow, ByVal json As String)
        Dim o = JObject.Parse(json)
        For Each c As DataColumn In r.Table.Columns
            Dim v = o(c.ColumnName)
            If v Is Nothing Then Continue For
            If v.Type = JTokenType.Null Then
                r(c) = DBNull.Value
            ElseIf v.Type = JTokenType.Date Then
                r(c) = CDate(v).ToString("dd/MM/yyyy", CultureInfo.InvariantCulture)
            Else
                r(c) = CType(v, JValue).Value
            End If
        Next
    End Sub

    ''' <summary>
    ''' A new row from the JSON object, its id (the first column) the largest so far plus one.
    ''' </summary>
    Function Create(ByVal table As String, ByVal json As String) As DataRow
        Dim r = T(table).NewRow()
        Fill(r, json)
        r(0) = NextId(table)
        If T(table).Columns.Contains("created") Then r("created") = Date.Today.ToString("yyyy-MM-dd", CultureInfo.InvariantCulture)
        T(table).Rows.Add(r)
        Return r
    End Function

    ''' <summary>
    ''' The row whose id (the first column) is the JSON object's, updated from it.
    ''' </summary>
    Function Update(ByVal table As String, ByVal json As String) As DataRow
        Dim id = T(table).Columns(0).ColumnName
        Dim r = Row(table, id, JObject.Parse(json)(id))
        Fill(r, json)
        Return r
    End Function
End Module
