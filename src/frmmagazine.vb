''' <summary>
''' Maintains a list of paper records: the grid shows the current table, and the text boxes edit one
''' record at a time. The form starts, and returns after each successful save, through btnnew_Click,
''' which resets the shared _modeofSave flag and clears the fields. Clearing the fields also reloads
''' the grid. Clicking a grid row copies that row into the fields and switches the flag to "Update".
''' Saving serialises the fields to JSON and sends them as an escaped query parameter, using request
''' code 10 for a new record and 11 for an update.
''' </summary>
Public Class frmmagazine
    ''' <summary>
    ''' Chooses the branch in btnsave_Click. Only "New" and "Update" are acted on there.
    ''' </summary>
    Dim _modeofSave As String = "New"
    Private Sub frmmagazine_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Runs the same reset as the New button, so the first grid load happens here.
            btnnew_Click(e, e)
        Catch ex As Exception

        End Try
    End Sub
    Private Sub btnnew_Click(sender As Object, e As EventArgs) Handles btnnew.Click
        Try
            _modeofSave = "New"
            btnsave.Text = "Save"
            clearData()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Resets every input, with Active left checked, then refreshes the grid through loadData.
    ''' </summary>
    Private Sub clearData()
        Try
            txtpaperid.Text = ""
            txtpapername.Text = ""
            txtpapershort.Text = ""
            txtpapermonfri.Text = ""
            txtpapersat.Text = ""
            txtpapersun.Text = ""
            txtpapercost.Text = ""
            chkactive.CheckState = CheckState.Checked
            _modeofSave = "New"
            btnsave.Text = "Save"
            loadData()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub loadData()
        Try
            getPaperInfo()
            ' An empty table leaves the grid bound to whatever it showed before.
            If _JsonPaper.PaperTable.Rows.Count > 0 Then
                GridControl1.DataSource = _JsonPaper.PaperTable.DefaultView
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub btnsave_Click(sender As Object, e As EventArgs) Handles btnsave.Click
        Dim w As New DevExpress.Utils.WaitDialogForm
        ' A blank name stops the save quietly: the dialog closes and nothing is sent.
        If txtpapername.Text = "" Then
            w.Close()
        Else
            Try
                Dim jsonstring As String
                Dim paperSave As _paperData
                w.Caption = "Verfiying Data"
                paperSave = New _paperData
                ' A new record is sent with id 0, because no id is known until the record is
                ' stored.
                If _modeofSave = "New" Then
                    paperSave.id = 0
                    paperSave.name = txtpapername.Text
                    paperSave.shortname = txtpapershort.Text
                    paperSave.ratemonfr = txtpapermonfri.Text
                    paperSave.ratesat = txtpapersat.Text
                    paperSave.ratesun = txtpapersun.Text
                    paperSave.cost = txtpapercost.Text
                    ' The CheckState value is stored as it is, so Checked gives 1 and Unchecked
                    ' gives 0, which matches the test in GridView1_RowClick.
                    paperSave.active = chkactive.CheckState
                    jsonstring = Newtonsoft.Json.JsonConvert.SerializeObject(paperSave)
                    Dim str As String = M_Details.LinkAjaxRequest & "PaperRequest=10&json=" & Uri.EscapeDataString(jsonstring)
                    If _JsonSend(str) = True Then
                        ' Resetting after a successful send clears the fields and reloads the
                        ' grid, so the change shows up in the list.
                        btnnew_Click(e, e)
                        w.Caption = "New Data Created"
                    End If
                ElseIf _modeofSave = "Update" Then
                    ' A non-numeric id makes CInt throw. The Catch below then reports it in a
                    ' message box.
                    paperSave.id = CInt(txtpaperid.Text)
                    paperSave.name = txtpapername.Text
                    paperSave.shortname = txtpapershort.Text
                    paperSave.ratemonfr = txtpapermonfri.Text
                    paperSave.ratesat = txtpapersat.Text
                    paperSave.ratesun = txtpapersun.Text
                    paperSave.cost = txtpapercost.Text
                    paperSave.active = chkactive.CheckState
                    jsonstring = Newtonsoft.Json.JsonConvert.SerializeObject(paperSave)
                    Dim str As String = M_Details.LinkAjaxRequest & "PaperRequest=11&json=" & Uri.EscapeDataString(jsonstring)
                    If _JsonSend(str) = True Then
                        btnnew_Click(e, e)
                        w.Caption = "Data Updated"
                    End If
                End If
            Catch ex As Exception
                w.Caption = ex.Message
                MessageBox.Show(ex.Message, "Magazine", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                ' The wait dialog closes on success and on error alike.
                w.Close()
            End Try
        End If

    End Sub

    Private Sub GridControl1_KeyDown(sender As Object, e As KeyEventArgs) Handles GridControl1.KeyDown

    End Sub

    Private Sub GridView1_RowClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles GridView1.RowClick
        Try
            ' Any later save updates this row's id instead of creating a new record.
            _modeofSave = "Update"
            btnsave.Text = "Update"
            txtpaperid.Text = GridView1.GetFocusedRowCellValue("id")
            txtpapername.Text = GridView1.GetFocusedRowCellValue("name")
            txtpapershort.Text = GridView1.GetFocusedRowCellValue("shortname")
            txtpapermonfri.Text = GridView1.GetFocusedRowCellValue("ratemonfr")
            txtpapersat.Text = GridView1.GetFocusedRowCellValue("ratesat")
            txtpapersun.Text = GridView1.GetFocusedRowCellValue("ratesun")
            txtpapercost.Text = GridView1.GetFocusedRowCellValue("cost")
            Dim ck As String = GridView1.GetFocusedRowCellValue("active")
            ' The stored flag is read as a number, so a value of 1 checks the box and any other
            ' number, such as 0, unchecks it.
            If CDbl(ck) = 1 Then
                chkactive.CheckState = CheckState.Checked
            Else
                chkactive.CheckState = CheckState.Unchecked
            End If

        Catch ex As Exception

        End Try
    End Sub
End Class
