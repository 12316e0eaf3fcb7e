' Stand-in for the DevExpress library: the data grid (GridControl, its GridView, columns and summaries).
Namespace DevExpress.XtraGrid
    Public Enum ColumnSortMode
        [Default]
        DisplayText
    End Enum

    Public Class GridSummaryItem
        Public Sub New(summaryType As Data.SummaryItemType, fieldName As String, displayFormat As String)
            Me.SummaryType = summaryType
            Me.FieldName = fieldName
            Me.DisplayFormat = displayFormat
        End Sub

        Public Property SummaryType As Data.SummaryItemType
        Public Property FieldName As String
        Public Property DisplayFormat As String
        Public Property Tag As Object
    End Class

    Public Class GridColumnSummaryItem
        Inherits GridSummaryItem

        Public Sub New(summaryType As Data.SummaryItemType)
            MyBase.New(summaryType, "", "")
        End Sub

        Public Sub New(summaryType As Data.SummaryItemType, fieldName As String, displayFormat As String, tag As Object)
            MyBase.New(summaryType, fieldName, displayFormat)
            Me.Tag = tag
        End Sub
    End Class

    Public Class GridGroupSummaryItem
        Inherits GridSummaryItem

        Public Sub New(summaryType As Data.SummaryItemType, fieldName As String, showInGroupColumnFooter As Columns.GridColumn, displayFormat As String)
            MyBase.New(summaryType, fieldName, displayFormat)
            Me.ShowInGroupColumnFooter = showInGroupColumnFooter
        End Sub

        Public Property ShowInGroupColumnFooter As Columns.GridColumn
    End Class

    ' Shows the MainView's rows in a DataGridView and turns its mouse and keys into the view's events.
    Public Class GridControl
        Inherits UserControl
        Implements System.ComponentModel.ISupportInitialize

        Private ReadOnly _grid As New RowGrid
        Private _dataSource As Object
        Private _list As DataView
        Private _editing As Boolean

        Public Sub New()
            _grid.Dock = DockStyle.Fill
            Controls.Add(_grid)
            AddHandler _grid.MouseUp, AddressOf GridMouseUp
            AddHandler _grid.Click, Sub(s, e) OnClick(e)
            AddHandler _grid.KeyDown, Sub(s, e) OnKeyDown(e)
            AddHandler _grid.CellFormatting, AddressOf GridCellFormatting
            AddHandler _grid.EditingControlShowing, AddressOf GridEditingControlShowing
            AddHandler _grid.CellEndEdit, Sub() _editing = False
            AddHandler _grid.DataError, Sub(s, e) e.ThrowException = False
        End Sub

        Public ReadOnly Property ViewCollection As New List(Of Views.Base.BaseView)
        Public ReadOnly Property RepositoryItems As New List(Of XtraEditors.Repository.RepositoryItem)
        Public Property MenuManager As Object
        Public Property MainView As Views.Base.BaseView

        ' A DataTable (shown through its DefaultView) or a DataView; Nothing empties the grid.
        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                _dataSource = value
                ' Any source other than a DataTable or DataView, such as a List or a
                ' BindingSource, gives no rows in this stub, unlike DevExpress, which binds to any
                ' list source.
                _list = If(TypeOf value Is DataTable, DirectCast(value, DataTable).DefaultView, TryCast(value, DataView))
                Rebind()
            End Set
        End Property

        Private ReadOnly Property View As Views.Grid.GridView
            Get
                Return TryCast(MainView, Views.Grid.GridView)
            End Get
        End Property

        Private Sub Rebind()
            _grid.DataSource = Nothing
            _grid.Columns.Clear()
            Dim shown As New List(Of Columns.GridColumn)
            If View IsNot Nothing Then
                _grid.MultiSelect = View.OptionsSelection.MultiSelect
                shown.AddRange(View.Columns.Where(Function(c) c.Visible).OrderBy(Function(c) c.VisibleIndex))
            End If
            If (View Is Nothing OrElse View.Columns.Count = 0) AndAlso _list IsNot Nothing Then
                For Each dc As DataColumn In _list.Table.Columns
                    shown.Add(New Columns.GridColumn With {.FieldName = dc.ColumnName, .Caption = dc.ColumnName, .Visible = True})
                Next
            End If
            For Each col In shown
                Dim c As New DataGridViewTextBoxColumn With {.DataPropertyName = col.FieldName, .Tag = col, .ReadOnly = Not col.CanEdit,
                    .HeaderText = If(String.IsNullOrEmpty(col.Caption), col.FieldName, col.Caption)}
                If col.Width > 0 Then c.Width = col.Width
                _grid.Columns.Add(c)
            Next
            _grid.DataSource = _list
        End Sub

        Friend ReadOnly Property FocusedRowHandle As Integer
            Get
                Return If(_grid.CurrentCell Is Nothing, Integer.MinValue, _grid.CurrentCell.RowIndex)
            End Get
        End Property

        Friend ReadOnly Property FocusedColumn As Columns.GridColumn
            Get
                Return If(_grid.CurrentCell Is Nothing, Nothing, TryCast(_grid.CurrentCell.OwningColumn.Tag, Columns.GridColumn))
            End Get
        End Property

        Friend Function GetRow(rowHandle As Integer) As DataRowView
            If _list Is Nothing OrElse rowHandle < 0 OrElse rowHandle >= _list.Count Then Return Nothing
            Return _list(rowHandle)
        End Function

        Friend Sub SetRowCellValue(rowHandle As Integer, fieldName As String, value As Object)
            Dim row = GetRow(rowHandle)
            If row Is Nothing Then Return
            row(fieldName) = value
            If rowHandle < _grid.Rows.Count Then _grid.InvalidateRow(rowHandle)
        End Sub

        Friend Sub SelectRow(rowHandle As Integer)
            If rowHandle >= 0 AndAlso rowHandle < _grid.Rows.Count Then _grid.Rows(rowHandle).Selected = True
        End Sub

        Friend Function GetSelectedRows() As Integer()
            If View IsNot Nothing AndAlso View.OptionsSelection.MultiSelect Then
                Return _grid.SelectedRows.Cast(Of DataGridViewRow).Select(Function(r) r.Index).OrderBy(Function(i) i).ToArray()
            End If
            Return If(FocusedRowHandle < 0, New Integer() {}, New Integer() {FocusedRowHandle})
        End Function

        Private Sub GridMouseUp(sender As Object, e As MouseEventArgs)
            If View Is Nothing Then Return
            Dim hit = _grid.HitTest(e.X, e.Y)
            Dim inRow = hit.Type = DataGridViewHitTestType.Cell AndAlso hit.RowIndex >= 0
            If e.Button = MouseButtons.Left AndAlso inRow Then
                If _grid.CurrentCell IsNot Nothing AndAlso Not _grid.CurrentCell.ReadOnly Then _grid.BeginEdit(True)
                View.OnRowClick(New Views.Grid.RowClickEventArgs(e, hit.RowIndex))
            ElseIf e.Button = MouseButtons.Right Then
                View.OnPopupMenuShowing(New Views.Grid.PopupMenuShowingEventArgs(New Views.Grid.GridHitInfo(inRow)))
            End If
        End Sub

        Private Sub GridCellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs)
            If View Is Nothing OrElse e.RowIndex < 0 Then Return
            Dim args As New Views.Grid.RowCellStyleEventArgs(e.RowIndex, TryCast(_grid.Columns(e.ColumnIndex).Tag, Columns.GridColumn))
            View.OnRowCellStyle(args)
            If Not args.Appearance.BackColor.IsEmpty Then e.CellStyle.BackColor = args.Appearance.BackColor
            ' The cell reads as its image combo item's description, or through the column's display format.
            Dim combo = If(args.Column Is Nothing, Nothing, TryCast(args.Column.ColumnEdit, XtraEditors.Repository.RepositoryItemImageComboBox))
            Dim item = If(combo Is Nothing, Nothing, combo.Items.FirstOrDefault(Function(i) CStr(i.Value) = Convert.ToString(e.Value)))
            If item IsNot Nothing Then
                e.Value = item.Description
                e.FormattingApplied = True
            ElseIf args.Column IsNot Nothing AndAlso args.Column.DisplayFormat.FormatType = Utils.FormatType.Numeric AndAlso IsNumeric(e.Value) Then
                e.Value = CDec(e.Value).ToString(args.Column.DisplayFormat.FormatString)
                e.FormattingApplied = True
            End If
        End Sub

        Private Sub GridEditingControlShowing(sender As Object, e As DataGridViewEditingControlShowingEventArgs)
            RemoveHandler e.Control.TextChanged, AddressOf EditorTextChanged
            AddHandler e.Control.TextChanged, AddressOf EditorTextChanged
            _editing = True
        End Sub

        ' Typing into a RepositoryItemTextEdit column writes the text into the row and raises the item's EditValueChanged.
        Private Sub EditorTextChanged(sender As Object, e As EventArgs)
            If Not _editing OrElse sender IsNot _grid.EditingControl Then Return
            Dim col = DirectCast(_grid.CurrentCell.OwningColumn.Tag, Columns.GridColumn)
            Dim text = DirectCast(sender, Control).Text
            Try
                GetRow(FocusedRowHandle)(col.FieldName) = text
            Catch ex As Exception
            End Try
            Using te As New XtraEditors.TextEdit
                te.EditValue = text
                col.ColumnEdit.RaiseEditValueChanged(te)
            End Using
        End Sub

        ' A print preview of the shown rows as a plain table, one picture per landscape page (no printer is needed).
        Friend Sub ShowPrintPreview()
            Dim cols = _grid.Columns.Cast(Of DataGridViewColumn).OrderBy(Function(c) c.DisplayIndex).ToList()
            Dim w = 1000 \ Math.Max(cols.Count, 1), h = Font.Height + 6, row = 0
            Dim pages As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .AutoScroll = True, .BackColor = Color.Gray}
            Using bold As New Font(Font, FontStyle.Bold), preview As New Form With {.Text = "Print Preview", .Size = New Size(1160, 760), .StartPosition = FormStartPosition.CenterScreen}
                Do
                    Dim page As New Bitmap(1100, 780)
                    Using g = Graphics.FromImage(page)
                        g.Clear(Color.White)
                        Dim y = 50
                        For i = 0 To cols.Count - 1
                            PrintCell(g, cols(i).HeaderText, bold, 50 + i * w, y, w, h)
                        Next
                        Do While row < _grid.Rows.Count AndAlso y + 2 * h <= 730
                            y += h
                            For i = 0 To cols.Count - 1
                                PrintCell(g, CStr(_grid.Rows(row).Cells(cols(i).Index).FormattedValue), Font, 50 + i * w, y, w, h)
                            Next
                            row += 1
                        Loop
                    End Using
                    pages.Controls.Add(New PictureBox With {.Image = page, .SizeMode = PictureBoxSizeMode.AutoSize, .Margin = New Padding(10)})
                Loop While row < _grid.Rows.Count
                preview.Controls.Add(pages)
                preview.ShowDialog(FindForm())
                For Each p As PictureBox In pages.Controls
                    p.Image.Dispose()
                Next
            End Using
        End Sub

        Private Shared Sub PrintCell(g As Graphics, text As String, font As Font, x As Integer, y As Integer, w As Integer, h As Integer)
            g.DrawRectangle(Pens.Black, x, y, w, h)
            g.DrawString(text, font, Brushes.Black, New RectangleF(x + 2, y + 3, w - 4, h - 4))
        End Sub

        ' Mono's DrawToBitmap paints only this control and not the grid inside it, so the grid's picture is painted here too.
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If _grid.Width <= 0 OrElse _grid.Height <= 0 Then Return
            Using picture As New Bitmap(_grid.Width, _grid.Height)
                _grid.DrawToBitmap(picture, New Rectangle(Point.Empty, picture.Size))
                e.Graphics.DrawImage(picture, _grid.Location)
            End Using
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
            Rebind()
        End Sub

        Private Class RowGrid
            Inherits DataGridView

            Public Sub New()
                AllowUserToAddRows = False
                AllowUserToDeleteRows = False
                AllowUserToResizeRows = False
                AutoGenerateColumns = False
                RowHeadersVisible = False
                SelectionMode = DataGridViewSelectionMode.FullRowSelect
                BackgroundColor = SystemColors.Window
            End Sub

            ' A right click focuses the row under the mouse; a row already in the selection keeps the selection.
            Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
                Dim hit = HitTest(e.X, e.Y)
                If e.Button <> MouseButtons.Right Then
                    MyBase.OnMouseDown(e)
                ElseIf hit.RowIndex >= 0 AndAlso hit.ColumnIndex >= 0 Then
                    Dim row = Rows(hit.RowIndex)
                    Dim keep = If(row.Selected, SelectedRows.Cast(Of DataGridViewRow).ToList(), New List(Of DataGridViewRow) From {row})
                    CurrentCell = row.Cells(hit.ColumnIndex)
                    ClearSelection()
                    For Each r In keep
                        r.Selected = True
                    Next
                End If
            End Sub
        End Class
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Columns
    Public Class OptionsColumn
        Public Property AllowEdit As Boolean = True
        Public Property AllowFocus As Boolean = True
        Public Property AllowGroup As Utils.DefaultBoolean = Utils.DefaultBoolean.Default
        Public Property AllowMerge As Utils.DefaultBoolean = Utils.DefaultBoolean.Default
    End Class

    Public Class GridColumn
        Public Property Name As String
        Public Property Caption As String
        Public Property FieldName As String = ""
        Public Property Visible As Boolean
        Public Property VisibleIndex As Integer = -1
        Public Property Width As Integer
        Public Property Tag As Object
        Public Property Image As Image
        Public Property ImageAlignment As StringAlignment
        Public Property SortMode As ColumnSortMode
        Public Property ColumnEdit As XtraEditors.Repository.RepositoryItem
        Public ReadOnly Property AppearanceCell As New Utils.AppearanceObject
        Public ReadOnly Property AppearanceHeader As New Utils.AppearanceObject
        Public ReadOnly Property DisplayFormat As New Utils.FormatInfo
        Public ReadOnly Property GroupFormat As New Utils.FormatInfo
        Public ReadOnly Property OptionsColumn As New OptionsColumn
        ''' <summary>
        ''' Column summary items are only stored; this stub never shows them in a footer, unlike
        ''' DevExpress.
        ''' </summary>
        Public ReadOnly Property Summary As New List(Of GridSummaryItem)
        Friend Property View As Views.Grid.GridView

        ' The column's position in its view's Columns, in the order the columns were added.
        Public ReadOnly Property ColumnHandle As Integer
            Get
                Return If(View Is Nothing, -1, View.Columns.IndexOf(Me))
            End Get
        End Property

        ' Only a plain text editor column of an editable view takes typing.
        Friend Function CanEdit() As Boolean
            ' In DevExpress an editable view also lets a column with no ColumnEdit, or with
            ' another kind of editor, be edited in place; this stub makes those columns read-only.
            Return ColumnEdit IsNot Nothing AndAlso ColumnEdit.GetType() Is GetType(XtraEditors.Repository.RepositoryItemTextEdit) AndAlso
                OptionsColumn.AllowEdit AndAlso View IsNot Nothing AndAlso View.OptionsBehavior.Editable AndAlso Not View.OptionsBehavior.ReadOnly
        End Function
    End Class

    Public Class GridColumnCollection
        Inherits System.Collections.ObjectModel.Collection(Of GridColumn)
        Private ReadOnly _view As Views.Grid.GridView

        Friend Sub New(view As Views.Grid.GridView)
            _view = view
        End Sub

        Public Sub AddRange(columns() As GridColumn)
            For Each c In columns
                Add(c)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As GridColumn)
            item.View = _view
            MyBase.InsertItem(index, item)
        End Sub
    End Class

    Public Class GridColumnSortInfo
        Public Sub New(column As GridColumn, sortOrder As Data.ColumnSortOrder)
            Me.Column = column
            Me.SortOrder = sortOrder
        End Sub

        Public Property Column As GridColumn
        Public Property SortOrder As Data.ColumnSortOrder
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.Base
    Public Class BaseView
        Inherits Utils.DesignerComponent

        Public Property Name As String
        Public Property GridControl As GridControl
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.Grid
    Public Enum GroupFooterShowMode
        VisibleAlways
    End Enum

    Public Class GridViewAppearances
        Public ReadOnly Property FocusedRow As New Utils.AppearanceObject
        Public ReadOnly Property FooterPanel As New Utils.AppearanceObject
        Public ReadOnly Property HeaderPanel As New Utils.AppearanceObject
        Public ReadOnly Property Row As New Utils.AppearanceObject
        Public ReadOnly Property SelectedRow As New Utils.AppearanceObject
        Public ReadOnly Property VertLine As New Utils.AppearanceObject
    End Class

    Public Class GridOptionsBehavior
        Public Property AllowAddRows As Utils.DefaultBoolean = Utils.DefaultBoolean.Default
        Public Property AutoExpandAllGroups As Boolean
        Public Property Editable As Boolean = True
        Public Property [ReadOnly] As Boolean
        Public Property SummariesIgnoreNullValues As Boolean
    End Class

    Public Class GridOptionsSelection
        Public Property MultiSelect As Boolean
    End Class

    Public Class GridOptionsView
        Public Property GroupFooterShowMode As GroupFooterShowMode
        Public Property RowAutoHeight As Boolean
        Public Property ShowAutoFilterRow As Boolean
        Public Property ShowChildrenInGroupPanel As Boolean
        Public Property ShowFooter As Boolean
        Public Property ShowGroupPanel As Boolean = True
        Public Property ShowGroupedColumns As Boolean
    End Class

    Public Class GridHitInfo
        Public Sub New(inRow As Boolean)
            Me.InRow = inRow
        End Sub

        Public ReadOnly Property InRow As Boolean
    End Class

    Public Class RowClickEventArgs
        Inherits MouseEventArgs

        Public Sub New(e As MouseEventArgs, rowHandle As Integer)
            MyBase.New(e.Button, e.Clicks, e.X, e.Y, e.Delta)
            Me.RowHandle = rowHandle
        End Sub

        Public ReadOnly Property RowHandle As Integer
    End Class

    Public Class RowCellStyleEventArgs
        Inherits EventArgs

        Public Sub New(rowHandle As Integer, column As Columns.GridColumn)
            Me.RowHandle = rowHandle
            Me.Column = column
        End Sub

        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Column As Columns.GridColumn
        Public ReadOnly Property Appearance As New Utils.AppearanceObject
    End Class

    Public Class PopupMenuShowingEventArgs
        Inherits EventArgs

        Public Sub New(hitInfo As GridHitInfo)
            Me.HitInfo = hitInfo
        End Sub

        ' The grid has no menu of its own for rows.
        Public ReadOnly Property Menu As Object
        Public ReadOnly Property HitInfo As GridHitInfo
        Public Property Allow As Boolean = True
    End Class

    Public Class GridView
        Inherits Base.BaseView

        Public Event RowClick(sender As Object, e As RowClickEventArgs)
        Public Event PopupMenuShowing(sender As Object, e As PopupMenuShowingEventArgs)
        Public Event RowCellStyle(sender As Object, e As RowCellStyleEventArgs)

        Public Sub New()
            Columns = New Columns.GridColumnCollection(Me)
        End Sub

        Public ReadOnly Property Columns As Columns.GridColumnCollection
        ''' <summary>
        ''' Appearance and AppearancePrint are never applied to the grid's drawing or print preview
        ''' in this stub, unlike DevExpress; only a back colour set in a RowCellStyle handler
        ''' reaches a cell.
        ''' </summary>
        Public ReadOnly Property Appearance As New GridViewAppearances
        Public ReadOnly Property AppearancePrint As New GridViewAppearances
        Public ReadOnly Property OptionsBehavior As New GridOptionsBehavior
        Public ReadOnly Property OptionsSelection As New GridOptionsSelection
        ''' <summary>
        ''' None of these view options change the grid here, unlike DevExpress: no group panel, auto
        ''' filter row or footer is ever shown, whatever they are set to.
        ''' </summary>
        Public ReadOnly Property OptionsView As New GridOptionsView
        ''' <summary>
        ''' GroupSummary, SortInfo and GroupCount are only stored; nothing in this stub sorts,
        ''' groups or totals the rows by them, unlike DevExpress.
        ''' </summary>
        Public ReadOnly Property GroupSummary As New List(Of GridSummaryItem)
        Public ReadOnly Property SortInfo As New List(Of Columns.GridColumnSortInfo)
        Public Property GroupCount As Integer
        Public Property RowHeight As Integer
        Public Property ViewCaption As String

        ' Row handles are positions in the grid's current row order.
        Public ReadOnly Property FocusedRowHandle As Integer
            Get
                Return GridControl.FocusedRowHandle
            End Get
        End Property

        Public ReadOnly Property FocusedColumn As Columns.GridColumn
            Get
                Return GridControl.FocusedColumn
            End Get
        End Property

        Public Function GetRow(rowHandle As Integer) As Object
            Return GridControl.GetRow(rowHandle)
        End Function

        Public Function GetRowCellValue(rowHandle As Integer, fieldName As String) As Object
            Dim row = GridControl.GetRow(rowHandle)
            If row Is Nothing OrElse Not row.DataView.Table.Columns.Contains(fieldName) Then Return Nothing
            Return row(fieldName)
        End Function

        Public Function GetFocusedRowCellValue(fieldName As String) As Object
            Return GetRowCellValue(FocusedRowHandle, fieldName)
        End Function

        Public Sub SetFocusedRowCellValue(fieldName As String, value As Object)
            GridControl.SetRowCellValue(FocusedRowHandle, fieldName, value)
        End Sub

        Public Sub SelectRow(rowHandle As Integer)
            GridControl.SelectRow(rowHandle)
        End Sub

        Public Function GetSelectedRows() As Integer()
            Return GridControl.GetSelectedRows()
        End Function

        ''' <summary>
        ''' This opens a plain form of page pictures drawn by GridControl.ShowPrintPreview, with no
        ''' ribbon, printing or export, unlike DevExpress, which opens its printing library's ribbon
        ''' preview.
        ''' </summary>
        Public Sub ShowRibbonPrintPreview()
            GridControl.ShowPrintPreview()
        End Sub

        Friend Sub OnRowClick(e As RowClickEventArgs)
            RaiseEvent RowClick(Me, e)
        End Sub

        Friend Sub OnPopupMenuShowing(e As PopupMenuShowingEventArgs)
            RaiseEvent PopupMenuShowing(Me, e)
        End Sub

        Friend Sub OnRowCellStyle(e As RowCellStyleEventArgs)
            RaiseEvent RowCellStyle(Me, e)
        End Sub
    End Class
End Namespace
