' Stand-in for the DevExpress library: appearance, formats, tooltips, image collections, the wait dialog and small enums.
Imports System.ComponentModel

Namespace DevExpress.Utils
    Public Enum DefaultBoolean
        [True]
        [False]
        [Default]
    End Enum

    Public Enum HorzAlignment
        [Default]
        Near
        Center
        Far
    End Enum

    Public Enum VertAlignment
        [Default]
        Center
        Bottom
    End Enum

    Public Enum WordWrap
        [Default]
        Wrap
    End Enum

    Public Enum FormatType
        None
        Numeric
        DateTime
    End Enum

    Public Enum Locations
        [Default]
        Left
        Top
    End Enum

    Public Class TextOptions
        Public Property HAlignment As HorzAlignment
        Public Property VAlignment As VertAlignment
        Public Property WordWrap As WordWrap
    End Class

    Public Class AppearanceOptions
        Public Property UseFont As Boolean
        Public Property UseBackColor As Boolean
        Public Property UseForeColor As Boolean
        Public Property UseTextOptions As Boolean
    End Class

    Public Class AppearanceObject
        Public Property BackColor As Color
        Public Property BackColor2 As Color
        Public Property ForeColor As Color
        Public Property Font As Font
        Public Property Image As Image
        Public Property GradientMode As System.Drawing.Drawing2D.LinearGradientMode
        Public ReadOnly Property TextOptions As New TextOptions
        Public ReadOnly Property Options As New AppearanceOptions
    End Class

    Public Class SerializableAppearanceObject
        Inherits AppearanceObject
    End Class

    Public Class FormatInfo
        Public Property FormatType As FormatType
        Public Property FormatString As String = ""
    End Class

    Public Class KeyShortcut
        Public Sub New(key As Keys)
            Me.Key = key
        End Sub
        Public ReadOnly Property Key As Keys
    End Class

    Public Structure PointFloat
        Public Sub New(x As Single, y As Single)
            Me.X = x
            Me.Y = y
        End Sub
        Public Property X As Single
        Public Property Y As Single
    End Structure

    Public Class ToolTipTitleItem
        Public Property Text As String
    End Class

    Public Class SuperToolTip
        Public ReadOnly Property Items As New List(Of ToolTipTitleItem)
    End Class

    ''' <summary>
    ''' An empty class here that holds no image data, unlike DevExpress, where it carries the
    ''' serialized images.
    ''' </summary>
    <Serializable>
    Public Class ImageCollectionStreamer
    End Class

    Public Class ImageCollectionImages
        Inherits List(Of Image)
        Public ReadOnly Property Keys As New Dictionary(Of Integer, String)
        Public Sub SetKeyName(index As Integer, name As String)
            Keys(index) = name
        End Sub
    End Class

    ' The base of the designer's components: put in the form's container, with BeginInit and EndInit that do nothing unless overridden.
    Public Class DesignerComponent
        Inherits Component
        Implements ISupportInitialize

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Overridable Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Overridable Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class ImageCollection
        Inherits DesignerComponent
        Public Sub New(container As IContainer)
            MyBase.New(container)
        End Sub
        ''' <summary>
        ''' Setting ImageStream loads nothing into Images in this stub, unlike DevExpress, where the
        ''' stream fills the collection.
        ''' </summary>
        Public Property ImageStream As ImageCollectionStreamer
        Public ReadOnly Property Images As New ImageCollectionImages
    End Class

    ' A small modeless window showing what the program is doing.
    Public Class WaitDialogForm
        Inherits Form
        Private ReadOnly _label As New Label With {.Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleCenter}

        Public Sub New()
            FormBorderStyle = FormBorderStyle.FixedToolWindow
            StartPosition = FormStartPosition.CenterScreen
            ShowInTaskbar = False
            TopMost = True
            Size = New Size(260, 80)
            Text = "Please wait"
            Controls.Add(_label)
            Caption = "Loading..."
            Show()
        End Sub

        Public Property Caption As String
            Get
                Return _label.Text
            End Get
            Set(value As String)
                If IsDisposed Then Return
                _label.Text = value
                _label.Refresh()
            End Set
        End Property

        Public Shadows Sub Close()
            If Not IsDisposed Then MyBase.Close()
        End Sub
    End Class
End Namespace

Namespace DevExpress.LookAndFeel
    ''' <summary>
    ''' Only one member here; the DevExpress enum also has Flat, Style3D and Skin, among others.
    ''' </summary>
    Public Enum LookAndFeelStyle
        UltraFlat
    End Enum

    Public Class UserLookAndFeel
        Public Property SkinName As String
        Public Property Style As LookAndFeelStyle
    End Class
End Namespace

Namespace DevExpress.Data
    Public Enum ColumnSortOrder
        None
        Ascending
        Descending
    End Enum

    Public Enum SummaryItemType
        Sum
    End Enum
End Namespace
