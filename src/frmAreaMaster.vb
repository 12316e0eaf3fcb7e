' Manages two independent lists on one form, areas and employees, and each follows the same cycle.
' Its grid is filled from a _JsonPaper table. A row click copies the focused row into the edit
' fields and switches to update mode. Save serializes the fields to JSON and passes it to
' _JsonSend with a request code. The Delete key sends the id held in the edit box. After a
' successful send, the grid is reloaded and the New handler resets the fields and mode;
' _modeOfSave drives the area side and _modeOfEmpSave the employee side.
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Grid
Imports Newtonsoft.Json
Public Class frmAreaMaster
    ''' <summary>
    ''' Holds "New" or "Update"; btnasave_Click sends only for these two values, GridView2_RowClick
    ''' sets "Update", and clearData or the New button set "New".
    ''' </summary>
    Private _modeOfSave As String = "New"
    ''' <summary>
    ''' Same role as _modeOfSave for the employee side, read by btnesave_Click and set by
    ''' GridViewemp_RowClick, clearDataEmp and btnenew_Click.
    ''' </summary>
    Private _modeOfEmpSave As String = "New"
    ''' <summary>
    ''' Used as the caption of error message boxes on both save paths.
    ''' </summary>
    Private _title As String = "Area Master"
    ''' <summary>
    ''' Resets the area side to create mode; clearData repeats the mode and caption reset and
    ''' reloads the grid, so every caller ends with the button reading Save.
    ''' </summary>
    Private Sub btnanew_Click(sender As Object, e As EventArgs) Handles btnanew.Click
        Try
            _modeOfSave = "New"
            btnasave.Text = "Save"

            clearData()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnasave_Click(sender As Object, e As EventArgs) Handles btnasave.Click

        ' A blank name ends the save silently, before the wait dialog is created.
        If txtareaname.Text = "" Then

            Exit Sub
        End If
        ' Closed in Finally, so the dialog goes away after success, a False send or an exception;
        ' a caption set just before closing shows only briefly.
        Dim box As New WaitDialogForm
        Try
            box.Caption = "Verfiying Data"
            Dim crow As New _commonData
            If _modeOfSave = "New" Then
                ' A new row is sent with id 0 under request code 2, while the update branch below
                ' sends the row's id under request code 3.
                crow.id = 0
                crow.areaname = txtareaname.Text
                crow.active = (chkactive.CheckState)
                Dim jsonstring As String = JsonConvert.SerializeObject(crow)

                ' EscapeDataString percent-encodes the JSON so its quotes, braces and any & or =
                ' typed in the name cannot split the query string.
                Dim massage As String = M_Details.LinkAjaxRequest + "PaperRequest=2&json=" + Uri.EscapeDataString(jsonstring)
                ' Only a True result refreshes and resets the form; otherwise the fields and mode
                ' stay as they are, so the same save can be retried.
                If _JsonSend(massage) = True Then

                    loadData()
                    ' Reuses the New handler to reset the form; its clearData call reloads the
                    ' grid a second time.
                    btnanew_Click(e, e)
                    box.Caption = "New Data Created"
                End If
            ElseIf _modeOfSave = "Update" Then
                ' The id is the value GridView2_RowClick copied into txtareaid, so an update
                ' targets the last clicked row.
                crow.id = txtareaid.Text
                crow.areaname = txtareaname.Text
                crow.active = (chkactive.CheckState)
                Dim jsonstring As String = JsonConvert.SerializeObject(crow)
                Dim massage As String = M_Details.LinkAjaxRequest + "PaperRequest=3&json=" + Uri.EscapeDataString(jsonstring)
                If _JsonSend(massage) = True Then

                    loadData()
                    btnanew_Click(e, e)
                    box.Caption = "Data Updated"
                End If

            End If
        Catch ex As Exception
            box.Caption = ex.Message
            MessageBox.Show(ex.Message, _title, MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            box.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Restores defaults (area active checked), returns to create mode, focuses the name box and
    ''' reloads the grid, which makes it the area side's initial load too.
    ''' </summary>
    Private Sub clearData()
        Try
            txtareaid.Text = ""
            txtareaname.Text = ""
            chkactive.CheckState = CheckState.Checked

            _modeOfSave = "New"
            btnasave.Text = "Save"
            txtareaname.Select()
            loadData()

        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Calls getAreaInfo, then binds _JsonPaper.AreaTable when it has rows; with zero rows the grid
    ''' is unbound.
    ''' </summary>
    Private Sub loadData()
        Call getAreaInfo()
        If _JsonPaper.AreaTable.Rows.Count > 0 Then
            GridControl2.DataSource = _JsonPaper.AreaTable
        Else
            GridControl2.DataSource = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Switches to update mode and fills the edit fields from the focused row; later saves and
    ''' Delete presses use these fields, not the grid.
    ''' </summary>
    Private Sub GridView2_RowClick(sender As Object, e As RowClickEventArgs) Handles GridView2.RowClick
        Dim actives As String
        Try

            _modeOfSave = "Update"
            btnasave.Text = "Update"

            txtareaid.Text = GridView2.GetFocusedRowCellValue("id")
            txtareaname.Text = GridView2.GetFocusedRowCellValue("areaname")
            actives = GridView2.GetFocusedRowCellValue("active")
            ' The comparison converts the cell value to a number: 1 or "1" checks the box, any
            ' other number such as 0 clears it.
            If actives = 1 Then
                chkactive.CheckState = CheckState.Checked
            Else
                chkactive.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Area side first, then employee side; each clear routine also loads its grid.
    ''' </summary>
    Private Sub frmAreaMaster_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            clearData()
            clearDataEmp()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub GridControl2_KeyDown(sender As Object, e As KeyEventArgs) Handles GridControl2.KeyDown
        Try
            If e.KeyCode = Keys.Delete Then


                ' The name shown and the id sent both come from the edit fields set by the last
                ' row click.
                Dim result As DialogResult = MessageBox.Show("Are you Want to delete? " + txtareaname.Text, "Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)

                If result = DialogResult.Yes Then

                    ' With no row clicked since the last reset, the id box is empty and nothing is
                    ' sent, even after Yes.
                    If txtareaid.Text.Length > 0 Then
                        ' Request code 4 with the id appended to the query string as it stands in
                        ' the text box.
                        Dim massage As String = M_Details.LinkAjaxRequest + "PaperRequest=4&id=" + txtareaid.Text
                        If _JsonSend(massage) = True Then

                            loadData()
                            btnanew_Click(e, e)

                        End If

                    End If

                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnaclear_Click(sender As Object, e As EventArgs) Handles btnaclear.Click
        Try

            clearData()

        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnenew_Click(sender As Object, e As EventArgs) Handles btnenew.Click
        Try
            _modeOfEmpSave = "New"
            btnesave.Text = "Save"
            clearDataEmp()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Employee counterpart of clearData: empties five text boxes, checks active, returns to create
    ''' mode and reloads the employee grid.
    ''' </summary>
    Private Sub clearDataEmp()
        Try
            txtempid.Text = ""
            txtempname.Text = ""
            txtempaddress.Text = ""
            txtemphp.Text = ""
            txtnationality.Text = ""
            chkempactive.CheckState = CheckState.Checked

            _modeOfEmpSave = "New"
            btnesave.Text = "Save"
            txtempname.Select()
            loadDataEmp()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Calls getEmpInfo, then binds _JsonPaper.EmpTable when it has rows; with zero rows the grid
    ''' is unbound.
    ''' </summary>
    Private Sub loadDataEmp()
        Call getEmpInfo()
        If _JsonPaper.EmpTable.Rows.Count > 0 Then
            GridControlemp.DataSource = _JsonPaper.EmpTable
        Else
            GridControlemp.DataSource = Nothing
        End If
    End Sub

    Private Sub btneclear_Click(sender As Object, e As EventArgs) Handles btneclear.Click
        Try
            clearDataEmp()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnesave_Click(sender As Object, e As EventArgs) Handles btnesave.Click

        If txtempname.Text = "" Then

            Exit Sub
        End If
        Dim box As New WaitDialogForm
        Try
            box.Caption = "Verfiying Data"
            Dim crow As New _empData
            If _modeOfEmpSave = "New" Then
                crow.id = 0
                crow.empname = txtempname.Text
                crow.emphp = txtemphp.Text
                crow.empaddress = txtempaddress.Text
                crow.empnational = txtnationality.Text

                ' Sends the check state as text: Checked gives "1", Unchecked "0" and
                ' Indeterminate "2"; GridViewemp_RowClick later treats only 1 as active.
                crow.empactive = CStr(CInt(chkempactive.CheckState))
                Dim jsonstring As String = JsonConvert.SerializeObject(crow)

                ' Create uses request code 6 and update below uses 7, each with the JSON
                ' percent-encoded into the query string.
                Dim massage As String = M_Details.LinkAjaxRequest + "PaperRequest=6&json=" + Uri.EscapeDataString(jsonstring)
                If _JsonSend(massage) = True Then

                    loadDataEmp()
                    btnenew_Click(e, e)
                    box.Caption = "New Data Created"
                End If
            ElseIf _modeOfEmpSave = "Update" Then
                crow.id = txtempid.Text
                crow.empname = txtempname.Text
                crow.emphp = txtemphp.Text
                crow.empaddress = txtempaddress.Text
                crow.empnational = txtnationality.Text
                crow.empactive = CStr(CInt(chkempactive.CheckState))
                Dim jsonstring As String = JsonConvert.SerializeObject(crow)
                Dim massage As String = M_Details.LinkAjaxRequest + "PaperRequest=7&json=" + Uri.EscapeDataString(jsonstring)
                If _JsonSend(massage) = True Then

                    loadDataEmp()
                    btnenew_Click(e, e)
                    box.Caption = "Data Updated"
                End If

            End If
        Catch ex As Exception
            box.Caption = ex.Message
            MessageBox.Show(ex.Message, _title, MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            box.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Same flow as the area delete, with request code 8 and the id from txtempid.
    ''' </summary>
    Private Sub GridControlemp_KeyDown(sender As Object, e As KeyEventArgs) Handles GridControlemp.KeyDown
        Try
            If e.KeyCode = Keys.Delete Then


                Dim result As DialogResult = MessageBox.Show("Are you Want to delete? " + txtempname.Text, "Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)

                If result = DialogResult.Yes Then

                    If txtempid.Text.Length > 0 Then
                        Dim massage As String = M_Details.LinkAjaxRequest + "PaperRequest=8&id=" + txtempid.Text
                        If _JsonSend(massage) = True Then

                            loadDataEmp()
                            btnenew_Click(e, e)

                        End If

                    End If

                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Fills all five employee fields from the focused row and switches to update mode, so the next
    ''' save sends request code 7 for this id.
    ''' </summary>
    Private Sub GridViewemp_RowClick(sender As Object, e As RowClickEventArgs) Handles GridViewemp.RowClick
        Dim actives As String
        Try

            _modeOfEmpSave = "Update"
            btnesave.Text = "Update"

            txtempid.Text = GridViewemp.GetFocusedRowCellValue("id")
            txtempname.Text = GridViewemp.GetFocusedRowCellValue("empname")
            txtemphp.Text = GridViewemp.GetFocusedRowCellValue("emphp")
            txtempaddress.Text = GridViewemp.GetFocusedRowCellValue("empaddress")
            txtnationality.Text = GridViewemp.GetFocusedRowCellValue("empnational")

            actives = GridViewemp.GetFocusedRowCellValue("empactive")
            ' As on the area side, 1 or "1" checks the box and any other number unchecks it.
            If actives = 1 Then
                chkempactive.CheckState = CheckState.Checked
            Else
                chkempactive.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception

        End Try
    End Sub
End Class
