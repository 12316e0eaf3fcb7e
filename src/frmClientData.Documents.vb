' Lets the form pick a local file, upload it against the client id, list the client's stored files
' in GridControl3, download a listed file or send a request for a listed row, and send a folder
' request. _FileLoad renames the picked file on disk and leaves the new path in btnBrowse.Text,
' which btnUpLoad_Click passes with txtfilename's original name to _UploadDcoument. After a
' successful upload or row request, getDownLink queries the server again and rebinds the grid.
' State is shared through form controls (txtclientid, txtfilename, btnBrowse, txtautocode) and the
' fields _fileExten and errMsg.
Imports System.IO
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports System.Data
Imports System.Net.Mime
Imports System.Net
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class frmClientData
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub btnUpLoad_Click(sender As Object, e As EventArgs) Handles btnUpLoad.Click
        ' The dialog is created before validation so that Finally closes it on every exit,
        ' including the early Returns below.
        Dim wait As New WaitDialogForm()
        Try
            If IsNothing(txtfilename.Text) OrElse String.IsNullOrEmpty(txtfilename.Text) Then
                MessageBox.Show("File Name Not Found", "Error On Loading")
                Return
            End If
            ' btnBrowse.Text holds the full path that _FileLoad set, not just a label.
            If IsNothing(btnBrowse.Text) OrElse String.IsNullOrEmpty(btnBrowse.Text) Then
                MessageBox.Show("File Not Selected", "Error On Loading")
                Return
            End If

            wait.Caption = "Uploading Processing.."
            Dim Pathnew As String = btnBrowse.Text
            ' This is the timestamp-based name left by _FileLoad, while txtfilename still carries
            ' the name the file had when it was picked.
            Dim FileName As String = Path.GetFileName(Pathnew)

            ' If the upload returns False, nothing is cleared and no message is shown here.
            If _UploadDcoument(txtclientid.Text, txtfilename.Text, FileName, Pathnew) Then

                Try
                    wait.Caption = "Uploaded Successfully"
                    ' Clearing both inputs stops the same path being uploaded twice without a new
                    ' pick.
                    txtfilename.Text = ""
                    btnBrowse.Text = ""
                    Call getDownLink()
                Catch ex As Exception
                    DevExpress.XtraEditors.XtraMessageBox.Show(ex.Message, "Msg", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Try
            End If

        Catch ex As Exception
            ' Finally closes the dialog again after this.
            wait.Close()

        Finally
            wait.Close()
        End Try
    End Sub

    Private Sub btnBrowse_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles btnBrowse.ButtonClick
        Try
            ' The result is ignored because _FileLoad shows its own error message.
            If _FileLoad() Then
            End If


        Catch ex As Exception

        End Try

    End Sub

    Public Function _FileLoad() As Boolean
        Try
            OpFile.InitialDirectory = "D:\upload"
            OpFile.Filter = "All Files (*.*)|*.*"
            ' A cancelled dialog changes nothing but still returns True.
            If OpFile.ShowDialog(Me) = DialogResult.OK Then
                ' The stamp has one-second resolution. If that name already exists in the folder,
                ' the rename below throws and the catch reports it.
                txtautocode.Text = DateTime.Now.ToString("yyyyMMddHHmmss")
                Dim selectedPath As String = OpFile.FileName
                Dim FileName As String = Path.GetFileName(selectedPath)


                btnBrowse.Text = selectedPath
                ' The extension keeps its dot, for example ".pdf", so stamp plus extension forms a
                ' complete file name.
                _fileExten = Path.GetExtension(selectedPath)

                ' The picked file no longer exists under its old name after this.
                My.Computer.FileSystem.RenameFile(selectedPath, txtautocode.Text & _fileExten)
                txtfilename.Text = FileName
                ' The renamed file stays in the folder it was picked from.
                btnBrowse.Text = Path.Combine(Path.GetDirectoryName(selectedPath), txtautocode.Text & _fileExten)
            End If
            Return True
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error On Loading")
            Return False
        End Try

    End Function

    Private Sub btnListofFiles_Click(sender As Object, e As EventArgs) Handles btnListofFiles.Click
        Try
            Call getDownLink()
        Catch ex As Exception

        End Try

    End Sub

    Function getDownLink() As Boolean


        Try
            Dim _dt As New DataTable
            _dt.TableName = "Down"
            ' This setting applies to the whole process, so later connections also use TLS 1.2.
            ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12
            Dim wc = New WebClient()
            Dim Url As String = M_Details.LinkAjaxRequest & "SalesRequest=10&id=" & txtclientid.Text
            Dim Jdata = wc.DownloadString(Url)
            Dim myData As JObject = JObject.Parse(Jdata)
            ' The response must contain a "Data" array of row objects, which Json.NET turns into a
            ' new DataTable that replaces the one created above.
            _dt = myData("Data").ToObject(Of DataTable)()
            If _dt.Rows.Count > 0 Then
                GridControl3.DataSource = _dt.DefaultView
            Else
                GridControl3.DataSource = Nothing
            End If
            Return True
        Catch ex As Exception
            ' On any network or parse failure the grid keeps its previous contents.
            Return False
        End Try
    End Function

    Private Sub btnCreateFolder_Click(sender As Object, e As EventArgs) Handles btnCreateFolder.Click
        Try

            ' A client id of "0" counts the same as no client selected.
            If txtclientid.Text = "0" OrElse String.IsNullOrEmpty(txtclientid.Text) Then
                MessageBox.Show("Select Client ID", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return
            End If


            Dim Url As String = M_Details.LinkAjaxRequest & "SalesRequest=11&id=" & txtclientid.Text
            ' _JsonSendWithErrMsg fills errMsg, and the message is shown with the client id
            ' whichever way the call turns out.
            If _JsonSendWithErrMsg(Url, errMsg) = True Then
                MessageBox.Show(errMsg & txtclientid.Text, "Success", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                MessageBox.Show(errMsg & txtclientid.Text, "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub GridView3_RowClick(sender As Object, e As RowClickEventArgs) Handles GridView3.RowClick
        Try
            ' Values are read from the focused row.
            Dim DownLink As String = CStr(GridView3.GetFocusedRowCellValue("DownLink"))
            Dim filename = Path.GetFileName(DownLink)
            Dim ID As String = CStr(GridView3.GetFocusedRowCellValue("Id"))
            ' Only column handles 2 and 3 act; clicks on other columns do nothing.
            If GridView3.FocusedColumn.ColumnHandle = 2 Then

                    Using client = New WebClient()
                        ' The storage credentials come from application settings.
                        client.Credentials = New NetworkCredential(My.Settings.StorageUser, My.Settings.StoragePassword)
                    client.DownloadFile(DownLink, "D:\download\" & filename)
                    MessageBox.Show("D:\download\" & filename, "Download", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End Using


            ElseIf GridView3.FocusedColumn.ColumnHandle = 3 Then
                ' The request carries the row's Id, the client id and the file name taken from the
                ' link.
                Dim Url As String = M_Details.LinkAjaxRequest & "SalesRequest=12&id=" & ID & "&refid=" & txtclientid.Text & "&filename=" & filename
                If _JsonSendWithErrMsg(Url, errMsg) = True Then
                    Call getDownLink()


                    MessageBox.Show(errMsg & txtclientid.Text, "Success", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Else
                    MessageBox.Show(errMsg & txtclientid.Text, "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If

            End If

        Catch ex As Exception
            ' Any failure in either branch is reported here.
            MessageBox.Show(ex.Message, "Download", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


End Class
