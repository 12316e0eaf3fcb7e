Imports System.Reflection

''' <summary>
''' What a user does in the tests: answers message boxes, works inside a modal window while it is
''' open, and clicks controls. Every test runs on the one thread xunit gives it (run with -parallel none).
''' </summary>
Module Ui
    ''' <summary>The text of every message box answered, newest last.</summary>
    Public ReadOnly Messages As New List(Of String)
    Private ReadOnly answers As New Queue(Of DialogResult)
    Private WithEvents boxTimer As New Timer With {.Interval = 50, .Enabled = True}

    ''' <summary>Answers the next message boxes with these results; any other box is answered OK.</summary>
    Public Sub Answer(ByVal ParamArray results() As DialogResult)
        For Each r In results
            answers.Enqueue(r)
        Next
    End Sub

    ''' <summary>The last message box's text, or "" when none was shown since the last call.</summary>
    Public Function LastMessage() As String
        Dim text = If(Messages.Count > 0, Messages(Messages.Count - 1), "")
        Messages.Clear()
        Return text
    End Function

    Private Sub boxTimer_Tick(sender As Object, e As EventArgs) Handles boxTimer.Tick
        For Each f In Application.OpenForms.Cast(Of Form)().ToArray()
            If f.GetType().Name = "MessageBoxForm" AndAlso f.Visible Then
                Messages.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                f.DialogResult = If(answers.Count > 0, answers.Dequeue(), DialogResult.OK)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Runs open (which shows a modal window of type T), then body on that window once it shows,
    ''' then closes the window. A failure inside body is thrown again here.
    ''' </summary>
    Public Sub WhileOpen(Of T As Form)(ByVal open As Action, ByVal body As Action(Of T))
        Dim failure As Exception = Nothing
        Dim done = False
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   Dim f = Application.OpenForms.OfType(Of T)().LastOrDefault()
                                   If f Is Nothing OrElse Not f.Visible Then Return
                                   timer.Stop()
                                   Try
                                       body(f)
                                   Catch ex As Exception
                                       failure = ex
                                   End Try
                                   done = True
                                   If f.Visible Then f.Close()
                               End Sub
        timer.Start()
        open()
        timer.Dispose()
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
        Assert.True(done, GetType(T).Name & " did not open")
    End Sub

    ''' <summary>Clicks a control that has no PerformClick (a label, a grid), as the mouse would.</summary>
    Public Sub Click(ByVal c As Control)
        Raise(c, "OnClick", EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' A click of the mouse button on the middle of a grid's cell in that row and column (Nothing: the
    ''' first shown column): mouse down, click and mouse up on the grid's inner DataGridView, in the
    ''' order Windows Forms raises them. The grid must be on a shown form.
    ''' </summary>
    Public Sub ClickCell(ByVal grid As Control, ByVal rowHandle As Integer, ByVal column As Object, Optional ByVal button As MouseButtons = MouseButtons.Left)
        Dim inner = DirectCast(grid.Controls(0), DataGridView)
        Dim index = ColumnIndex(inner, column)
        If Not inner.Rows(rowHandle).Displayed Then inner.FirstDisplayedScrollingRowIndex = rowHandle
        Dim r = inner.GetCellDisplayRectangle(index, rowHandle, True)
        Dim e As New MouseEventArgs(button, 1, r.X + r.Width \ 2, r.Y + r.Height \ 2, 0)
        For Each handler In {"OnMouseDown", "OnClick", "OnMouseClick", "OnMouseUp"}
            Raise(inner, handler, e)
        Next
    End Sub

    ''' <summary>The text a grid shows in the cell of that row and column.</summary>
    Public Function CellText(ByVal grid As Control, ByVal rowHandle As Integer, ByVal column As Object) As String
        Dim inner = DirectCast(grid.Controls(0), DataGridView)
        Return CStr(inner.Rows(rowHandle).Cells(ColumnIndex(inner, column)).FormattedValue)
    End Function

    ''' <summary>The index in a grid's inner DataGridView of the column shown for that grid column (Nothing: the first).</summary>
    Public Function ColumnIndex(ByVal inner As DataGridView, ByVal column As Object) As Integer
        Return If(column Is Nothing, 0, inner.Columns.Cast(Of DataGridViewColumn)().First(Function(c) c.Tag Is column).Index)
    End Function

    ''' <summary>A key pressed while the grid's inner DataGridView has the focus.</summary>
    Public Sub PressKey(ByVal grid As Control, ByVal key As Keys)
        Raise(grid.Controls(0), "OnKeyDown", New KeyEventArgs(key))
    End Sub

    Private Sub Raise(ByVal c As Control, ByVal handler As String, ByVal e As EventArgs)
        GetType(Control).GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {e})
    End Sub
End Module
