' Stand-in for the DevExpress library: bars, bar items, the ribbon and its status bar (shown as tool strips), and inert docking components.
Namespace DevExpress.XtraBars
    Public Enum BarDockStyle
        Top
        Bottom
    End Enum

    Public Enum BarCanDockStyle
        Bottom
    End Enum

    Public Enum BarLinkUserDefines
        PaintStyle
        Width
    End Enum

    Public Enum BarItemPaintStyle
        Standard
        CaptionGlyph
    End Enum

    Public Class ItemClickEventArgs
        Inherits EventArgs
        Public Sub New(item As BarItem)
            Me.Item = item
        End Sub
        Public ReadOnly Property Item As BarItem
    End Class

    ' An item shows as one or more tool strip items (its views); a click on one raises ItemClick.
    Public Class BarItem
        Private _caption As String
        Protected ReadOnly Views As New List(Of ToolStripItem)

        Public Event ItemClick(sender As Object, e As ItemClickEventArgs)

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = value
                For Each view In Views
                    view.Text = value
                Next
            End Set
        End Property
        ''' <summary>
        ''' In this stub only Caption is pushed to views that already exist, so a Glyph set after
        ''' the item is built never appears, unlike DevExpress, which repaints the item with the new
        ''' image.
        ''' </summary>
        Public Property Glyph As Image
        Public Property LargeGlyph As Image
        Public Property Id As Integer
        Public Property Name As String
        Public Property SuperTip As DevExpress.Utils.SuperToolTip

        ' Clicks the item as a user would.
        Public Sub PerformClick()
            RaiseEvent ItemClick(Me, New ItemClickEventArgs(Me))
        End Sub

        Friend Overridable Sub AddViews(items As ToolStripItemCollection, inMenu As Boolean)
            Dim view As ToolStripItem = If(inMenu, New ToolStripMenuItem(), New ToolStripButton())
            AddView(items, view)
            AddHandler view.Click, Sub() PerformClick()
        End Sub

        Protected Sub AddView(items As ToolStripItemCollection, view As ToolStripItem)
            view.Text = Caption
            view.Image = Glyph
            Views.Add(view)
            items.Add(view)
        End Sub
    End Class

    Public Class BarButtonItem
        Inherits BarItem
    End Class

    Public Class BarSubItem
        Inherits BarItem
        Public ReadOnly Property LinksPersistInfo As New List(Of LinkPersistInfo)

        Friend Overrides Sub AddViews(items As ToolStripItemCollection, inMenu As Boolean)
            Dim view As ToolStripDropDownItem = If(inMenu, New ToolStripMenuItem(), New ToolStripDropDownButton())
            AddView(items, view)
            For Each link In LinksPersistInfo
                link.Item.AddViews(view.DropDownItems, True)
            Next
        End Sub
    End Class

    Public Class BarItemAppearances
        Public ReadOnly Property Normal As New DevExpress.Utils.AppearanceObject
    End Class

    Public Class BarStaticItem
        Inherits BarItem
        Public ReadOnly Property ItemAppearance As New BarItemAppearances
        Public Property TextAlignment As StringAlignment

        Friend Overrides Sub AddViews(items As ToolStripItemCollection, inMenu As Boolean)
            AddView(items, New ToolStripStatusLabel())
        End Sub
    End Class

    ' Shows its Caption and an editor: a date box for a RepositoryItemDateEdit, else a text box.
    Public Class BarEditItem
        Inherits BarItem
        Private _value As Object
        Private _editor As Control

        Public Property Edit As DevExpress.XtraEditors.Repository.RepositoryItem
        Public Property Width As Integer

        Public Property EditValue As Object
            Get
                Return _value
            End Get
            Set(value As Object)
                If TypeOf _editor Is DateTimePicker AndAlso IsDate(value) Then
                    CType(_editor, DateTimePicker).Value = CDate(value)
                ElseIf TypeOf _editor Is TextBox Then
                    _editor.Text = Convert.ToString(value)
                End If
                _value = value
            End Set
        End Property

        Friend Overrides Sub AddViews(items As ToolStripItemCollection, inMenu As Boolean)
            AddView(items, New ToolStripLabel())
            If TypeOf Edit Is DevExpress.XtraEditors.Repository.RepositoryItemDateEdit Then
                Dim picker As New DateTimePicker With {.Format = DateTimePickerFormat.Short}
                AddHandler picker.ValueChanged, Sub() _value = picker.Value.Date
                _editor = picker
            Else
                _editor = New TextBox()
                AddHandler _editor.TextChanged, Sub() _value = _editor.Text
            End If
            If Width > 0 Then _editor.Width = Width
            EditValue = _value
            items.Add(New ToolStripControlHost(_editor))
        End Sub
    End Class

    Public Class LinkPersistInfo
        Public Sub New(item As BarItem)
            Me.Item = item
        End Sub
        ''' <summary>
        ''' In this stub every argument but item is ignored, so designer settings such as
        ''' begin-group separators, link widths, visibility and paint style have no effect, unlike
        ''' DevExpress, where the link keeps and applies them.
        ''' </summary>
        Public Sub New(userDefine As BarLinkUserDefines, item As BarItem, keyTip As String, beginGroup As Boolean, mostRecentlyUsed As Boolean, visible As Boolean, width As Integer, glyph As Image, paintStyle As BarItemPaintStyle)
            Me.Item = item
        End Sub
        Public ReadOnly Property Item As BarItem
    End Class

    Public Class BarOptions
        Public Property AllowQuickCustomization As Boolean
        Public Property MultiLine As Boolean
        Public Property UseWholeRow As Boolean
        Public Property DrawDragBorder As Boolean
    End Class

    Public Class Bar
        Public Property BarName As String
        Public Property Text As String
        Public Property DockCol As Integer
        Public Property DockRow As Integer
        Public Property DockStyle As BarDockStyle
        Public Property CanDockStyle As BarCanDockStyle
        Public Property FloatLocation As Point
        Public ReadOnly Property OptionsBar As New BarOptions
        Public ReadOnly Property LinksPersistInfo As New List(Of LinkPersistInfo)
    End Class

    ' The form's edge strip that holds the bars docked at that edge.
    Public Class BarDockControl
        Inherits Panel
    End Class

    ' On EndInit each bar becomes a tool strip (the status bar a status strip) in the dock control of its edge.
    Public Class BarManager
        Inherits DevExpress.Utils.DesignerComponent

        Public Sub New(container As System.ComponentModel.IContainer)
            MyBase.New(container)
        End Sub

        Public ReadOnly Property Bars As New List(Of Bar)
        Public ReadOnly Property DockControls As New List(Of BarDockControl)
        Public ReadOnly Property Items As New List(Of BarItem)
        Public ReadOnly Property RepositoryItems As New List(Of DevExpress.XtraEditors.Repository.RepositoryItem)
        Public Property Form As Control
        Public Property MaxItemId As Integer
        Public Property StatusBar As Bar

        ''' <summary>
        ''' In this stub a bar is placed only in the top or bottom dock control and in list order,
        ''' and DockRow, DockCol, FloatLocation and OptionsBar are ignored, unlike DevExpress, which
        ''' arranges bars by these settings; a bar whose edge has no dock control is dropped.
        ''' </summary>
        Public Overrides Sub EndInit()
            For Each bar In Bars
                Dim edge = If(bar.DockStyle = BarDockStyle.Bottom, DockStyle.Bottom, DockStyle.Top)
                Dim host = DockControls.Find(Function(d) d.Dock = edge)
                If host Is Nothing Then Continue For
                Dim strip As ToolStrip = If(bar Is StatusBar, New StatusStrip(), New ToolStrip With {.GripStyle = ToolStripGripStyle.Hidden})
                strip.Dock = DockStyle.Top
                For Each link In bar.LinksPersistInfo
                    link.Item.AddViews(strip.Items, False)
                Next
                host.Controls.Add(strip)
                host.Height = 0
                For Each child As Control In host.Controls
                    host.Height += child.PreferredSize.Height
                Next
            Next
        End Sub
    End Class

    Public Class PopupMenu
        Inherits DevExpress.Utils.DesignerComponent

        Public Sub New(container As System.ComponentModel.IContainer)
            MyBase.New(container)
        End Sub

        Public ReadOnly Property LinksPersistInfo As New List(Of LinkPersistInfo)
        Public Property Manager As BarManager
        Public Property Name As String
    End Class
End Namespace

Namespace DevExpress.XtraBars.Ribbon
    Public Class RibbonPageGroup
        Public ReadOnly Property ItemLinks As New List(Of BarItem)
        Public Property Name As String
        Public Property Text As String
    End Class

    Public Class RibbonPage
        Public ReadOnly Property Groups As New List(Of RibbonPageGroup)
        Public Property Name As String
        Public Property Text As String
    End Class

    ' A tool strip along the top: every page group's items as buttons, groups split by separators.
    Public Class RibbonControl
        Inherits ToolStrip
        Implements System.ComponentModel.ISupportInitialize

        Public Sub New()
            MyBase.New()
            Dock = DockStyle.Top
            GripStyle = ToolStripGripStyle.Hidden
        End Sub

        Public ReadOnly Property ExpandCollapseItem As New BarButtonItem
        Public Shadows ReadOnly Property Items As New List(Of BarItem)
        Public ReadOnly Property Pages As New List(Of RibbonPage)
        Public Property MaxItemId As Integer
        Public Property StatusBar As RibbonStatusBar

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        ''' <summary>
        ''' In this stub every page's groups go into one strip at once, with no page tabs, unlike
        ''' the DevExpress ribbon, which shows one selected page at a time under its tab.
        ''' </summary>
        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
            For Each page In Pages
                For Each group In page.Groups
                    If MyBase.Items.Count > 0 Then MyBase.Items.Add(New ToolStripSeparator())
                    For Each item In group.ItemLinks
                        item.AddViews(MyBase.Items, False)
                    Next
                Next
            Next
            For Each view As ToolStripItem In MyBase.Items
                view.TextImageRelation = TextImageRelation.ImageAboveText
            Next
            If StatusBar IsNot Nothing Then
                For Each item In StatusBar.ItemLinks
                    item.AddViews(StatusBar.Items, False)
                Next
            End If
        End Sub
    End Class

    ' Filled with its item links by the ribbon's EndInit.
    Public Class RibbonStatusBar
        Inherits StatusStrip
        Public ReadOnly Property ItemLinks As New List(Of BarItem)
        Public Property Ribbon As RibbonControl
    End Class
End Namespace

Namespace DevExpress.XtraBars.Docking
    Public Class DockManager
        Inherits DevExpress.Utils.DesignerComponent

        Public Sub New(container As System.ComponentModel.IContainer)
            MyBase.New(container)
        End Sub

        Public Property Form As ContainerControl
        Public ReadOnly Property TopZIndexControls As New List(Of String)
    End Class
End Namespace

Namespace DevExpress.XtraBars.Docking2010.Views
    Public Class BaseView
        Inherits DevExpress.Utils.DesignerComponent
    End Class
End Namespace

Namespace DevExpress.XtraBars.Docking2010.Views.Tabbed
    Public Class TabbedView
        Inherits BaseView
        Public Sub New(container As System.ComponentModel.IContainer)
            container.Add(Me)
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraBars.Docking2010
    ''' <summary>
    ''' In this stub ContainerControl and View are only stored, so no child window is shown as a
    ''' tab, unlike DevExpress, where a document manager with a tabbed view shows child forms as
    ''' tabbed documents.
    ''' </summary>
    Public Class DocumentManager
        Inherits DevExpress.Utils.DesignerComponent

        Public Sub New(container As System.ComponentModel.IContainer)
            MyBase.New(container)
        End Sub

        Public Property ContainerControl As ContainerControl
        Public Property MenuManager As Object
        Public Property View As Views.BaseView
        Public ReadOnly Property ViewCollection As New List(Of Views.BaseView)
    End Class
End Namespace
