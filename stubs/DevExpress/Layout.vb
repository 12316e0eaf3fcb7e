' Stand-in for the DevExpress library: the layout control, which places each item's control at the item's place with its caption.
Imports System.ComponentModel
Imports DevExpress.Utils

Namespace DevExpress.XtraLayout
    Public Enum TextAlignModeItem
        UseParentOptions
        AutoSize
    End Enum

    Public Class BaseLayoutItem
        Inherits DesignerComponent

        Public Property Name As String
        Public Property Text As String = ""
        Public Property CustomizationFormText As String
        Public Property Location As Point
        Public Property Size As Size
        Public Property TextSize As Size
        Public Property TextVisible As Boolean = True
        Public Property AllowHotTrack As Boolean
    End Class

    Public Class LayoutControlItem
        Inherits BaseLayoutItem
        Public Property Control As Control
        Public Property TextLocation As Locations
        Public Property TextToControlDistance As Integer = 5
        ''' <summary>
        ''' TextAlignMode is ignored in this stub: a caption is as wide as the larger of TextSize
        ''' and its measured text. In DevExpress, the mode decides whether captions size to their
        ''' own text or line up with their neighbours.
        ''' </summary>
        Public Property TextAlignMode As TextAlignModeItem
        Public ReadOnly Property AppearanceItemCaption As New AppearanceObject
    End Class

    Public Class EmptySpaceItem
        Inherits BaseLayoutItem
    End Class

    Public Class SimpleSeparator
        Inherits BaseLayoutItem
    End Class

    Public Class SimpleLabelItem
        Inherits BaseLayoutItem
    End Class

    Public Class LayoutControlGroup
        Inherits BaseLayoutItem
        Public ReadOnly Property Items As New List(Of BaseLayoutItem)
        ''' <summary>
        ''' A group's GroupBordersVisible, EnableIndentsWithoutBorders, AppearanceGroup and Text are
        ''' stored but never drawn here, so no group shows a border or caption. DevExpress draws a
        ''' bordered group with its caption when GroupBordersVisible is True.
        ''' </summary>
        Public Property GroupBordersVisible As Boolean = True
        Public Property EnableIndentsWithoutBorders As DefaultBoolean
        Public ReadOnly Property AppearanceGroup As New AppearanceObject
    End Class

    Public Class OptionsCustomizationForm
        Public Property DesignTimeCustomizationFormPositionAndSize As Rectangle
    End Class

    ' A scrolling panel; its Root group's items are laid out once the designer has finished and again on resize.
    ' Items on the right or bottom edge of the design grow with the control.
    Public Class LayoutControl
        Inherits Panel
        Implements ISupportInitialize

        Private ReadOnly _captions As New List(Of Label)
        Private ReadOnly _separators As New List(Of Rectangle)
        Private _initializing As Boolean

        Public Sub New()
            AutoScroll = True
        End Sub

        Public Property Root As LayoutControlGroup
        Public ReadOnly Property OptionsCustomizationForm As New OptionsCustomizationForm

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _initializing = False
            ArrangeItems()
        End Sub

        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            ArrangeItems()
        End Sub

        Protected Overrides Sub OnSizeChanged(e As EventArgs)
            MyBase.OnSizeChanged(e)
            If IsHandleCreated Then ArrangeItems()
        End Sub

        ' The form's automatic scaling moves the controls; the items' places follow it.
        Protected Overrides Sub ScaleControl(factor As SizeF, specified As BoundsSpecified)
            MyBase.ScaleControl(factor, specified)
            If Root IsNot Nothing Then ScaleItem(Root, factor)
        End Sub

        Private Shared Sub ScaleItem(item As BaseLayoutItem, f As SizeF)
            item.Location = New Point(CInt(item.Location.X * f.Width), CInt(item.Location.Y * f.Height))
            item.Size = New Size(CInt(item.Size.Width * f.Width), CInt(item.Size.Height * f.Height))
            item.TextSize = New Size(CInt(item.TextSize.Width * f.Width), CInt(item.TextSize.Height * f.Height))
            If TypeOf item Is LayoutControlGroup Then
                For Each child As BaseLayoutItem In DirectCast(item, LayoutControlGroup).Items
                    ScaleItem(child, f)
                Next
            End If
        End Sub

        Private Sub ArrangeItems()
            If _initializing OrElse Root Is Nothing Then Return
            SuspendLayout()
            For Each l As Label In _captions
                Controls.Remove(l)
                l.Dispose()
            Next
            _captions.Clear()
            _separators.Clear()
            Arrange(Root, Root.Location + New Size(AutoScrollPosition), ClientSize - Root.Size)
            ResumeLayout()
            Invalidate()
        End Sub

        Private Sub Arrange(group As LayoutControlGroup, origin As Point, grow As Size)
            If group.Items.Count = 0 Then Return
            Dim right As Integer = group.Items.Max(Function(i) i.Location.X + i.Size.Width)
            Dim bottom As Integer = group.Items.Max(Function(i) i.Location.Y + i.Size.Height)
            origin += New Size(Math.Max(0, Math.Min(10, (group.Size.Width - right) \ 2)), Math.Max(0, Math.Min(10, (group.Size.Height - bottom) \ 2)))
            For Each item As BaseLayoutItem In group.Items
                Dim r As New Rectangle(origin + CType(item.Location, Size), item.Size)
                If item.Location.X + item.Size.Width >= right - 4 AndAlso grow.Width > 0 Then
                    If r.Width <= 4 Then r.X += grow.Width Else r.Width += grow.Width
                End If
                If item.Location.Y + item.Size.Height >= bottom - 4 AndAlso grow.Height > 0 Then
                    If r.Height <= 4 Then r.Y += grow.Height Else r.Height += grow.Height
                End If
                If TypeOf item Is LayoutControlGroup Then
                    ' A nested group is given no growth, so only the Root's own edge items
                    ' stretch. In DevExpress, nested groups resize as well.
                    Arrange(DirectCast(item, LayoutControlGroup), r.Location, Size.Empty)
                ElseIf TypeOf item Is SimpleSeparator Then
                    _separators.Add(r)
                ElseIf TypeOf item Is SimpleLabelItem Then
                    AddCaption(item.Text, r, New AppearanceObject, ContentAlignment.MiddleLeft)
                ElseIf TypeOf item Is LayoutControlItem Then
                    PlaceItem(DirectCast(item, LayoutControlItem), r)
                End If
            Next
        End Sub

        Private Sub PlaceItem(item As LayoutControlItem, r As Rectangle)
            If item.Control Is Nothing Then Return
            r.Inflate(-2, -2)
            If item.TextVisible AndAlso item.Text <> "" Then
                Dim a As AppearanceObject = item.AppearanceItemCaption
                Dim textWidth As Integer = Math.Max(item.TextSize.Width, TextRenderer.MeasureText(item.Text, If(a.Font, Font)).Width)
                If textWidth <= 0 Then textWidth = 100
                ' Only Top is placed apart here; Left, Right, Bottom and Default all put the
                ' caption on the left. DevExpress puts it on the named side.
                If item.TextLocation = Locations.Top Then
                    Dim h As Integer = If(a.Font, Font).Height + 4
                    AddCaption(item.Text, New Rectangle(r.X, r.Y, r.Width, h), a, ContentAlignment.BottomLeft)
                    r = New Rectangle(r.X, r.Y + h + 2, r.Width, r.Height - h - 2)
                Else
                    Dim align As ContentAlignment = If(a.TextOptions.HAlignment = HorzAlignment.Far, ContentAlignment.MiddleRight, ContentAlignment.MiddleLeft)
                    AddCaption(item.Text, New Rectangle(r.X, r.Y, textWidth, r.Height), a, align)
                    Dim gap As Integer = textWidth + item.TextToControlDistance
                    r = New Rectangle(r.X + gap, r.Y, r.Width - gap, r.Height)
                End If
            End If
            If item.Control.Parent IsNot Me Then Controls.Add(item.Control)
            item.Control.Bounds = r
        End Sub

        Private Sub AddCaption(text As String, r As Rectangle, a As AppearanceObject, align As ContentAlignment)
            ' Captions here are child Label controls that ArrangeItems removes and rebuilds each
            ' time, so they show up in Controls. DevExpress paints item captions itself.
            Dim l As New Label With {.Text = text, .Bounds = r, .TextAlign = align, .AutoSize = False}
            If a.Font IsNot Nothing Then l.Font = a.Font
            l.Height = Math.Max(r.Height, l.Font.Height + 4)
            If Not a.ForeColor.IsEmpty Then l.ForeColor = a.ForeColor
            _captions.Add(l)
            Controls.Add(l)
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            For Each r As Rectangle In _separators
                e.Graphics.FillRectangle(SystemBrushes.ControlDark, r)
            Next
        End Sub
    End Class
End Namespace
