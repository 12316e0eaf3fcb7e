' Stand-in for the DevExpress library: repository items (editor settings), editor buttons, lookup columns and masks.
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls

Namespace DevExpress.XtraEditors.Controls
    ''' <summary>
    ''' Only three kinds here; the DevExpress enum has many more, such as OK, Delete and Clear.
    ''' </summary>
    Public Enum ButtonPredefines
        Ellipsis
        Combo
        Glyph
    End Enum

    Public Enum BorderStyles
        [Default]
        NoBorder
        Flat
        UltraFlat
    End Enum

    Public Enum PopupBorderStyles
        [Default]
        Simple
        UltraFlat
    End Enum

    Public Enum TextEditStyles
        Standard
        HideTextEditor
    End Enum

    Public Enum StyleIndeterminate
        Unchecked
    End Enum

    Public Class EditorButton
        Public Sub New()
            Me.New(ButtonPredefines.Ellipsis)
        End Sub

        Public Sub New(kind As ButtonPredefines)
            Me.Kind = kind
        End Sub

        ''' <summary>
        ''' Only kind, caption and image are kept here, and every other argument is ignored, unlike
        ''' DevExpress, which applies each of them to the button.
        ''' </summary>
        Public Sub New(kind As ButtonPredefines, caption As String, width As Integer, enabled As Boolean, visible As Boolean, isLeft As Boolean,
                       imageLocation As ImageLocation, image As Image, shortcut As KeyShortcut, appearance As AppearanceObject,
                       toolTip As String, tag As Object, superTip As SuperToolTip, enableImageTransparency As Boolean)
            Me.Kind = kind
            Me.Caption = caption
            Me.Image = image
        End Sub

        Public Property Kind As ButtonPredefines
        Public Property Caption As String
        Public Property Image As Image
    End Class

    Public Class ButtonPressedEventArgs
        Inherits EventArgs
        Public Sub New(button As EditorButton)
            Me.Button = button
        End Sub
        Public ReadOnly Property Button As EditorButton
    End Class

    Public Delegate Sub ButtonPressedEventHandler(sender As Object, e As ButtonPressedEventArgs)

    Public Class ImageComboBoxItem
        Public Sub New(description As String, value As Object, imageIndex As Integer)
            Me.Description = description
            Me.Value = value
            Me.ImageIndex = imageIndex
        End Sub
        Public Property Description As String
        Public Property Value As Object
        Public Property ImageIndex As Integer
    End Class

    Public Class LookUpColumnInfo
        Public Sub New(fieldName As String, caption As String)
            Me.FieldName = fieldName
            Me.Caption = caption
        End Sub
        Public Sub New(fieldName As String, width As Integer, caption As String)
            Me.New(fieldName, caption)
            Me.Width = width
        End Sub
        Public Property FieldName As String
        Public Property Caption As String
        Public Property Width As Integer
    End Class

    Public Class RadioGroupItem
        Public Sub New(value As Object, description As String)
            Me.Value = value
            Me.Description = description
        End Sub
        Public Property Value As Object
        Public Property Description As String
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Mask
    ''' <summary>
    ''' Only two types here; DevExpress also has others, such as DateTime and RegEx.
    ''' </summary>
    Public Enum MaskType
        None
        Numeric
    End Enum

    Public Class MaskProperties
        Public Property MaskType As MaskType
        Public Property EditMask As String = ""
        Public Property UseMaskAsDisplayFormat As Boolean
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Repository
    ' Settings of an editor; the editor that owns them listens to Changed.
    Public Class RepositoryItem
        Inherits DesignerComponent

        Public Event EditValueChanged As EventHandler
        Friend Event Changed As EventHandler
        Private _readOnly As Boolean

        Public Property Name As String
        Public Property AutoHeight As Boolean = True
        Public Property BorderStyle As BorderStyles
        Public ReadOnly Property Appearance As New AppearanceObject

        Public Property [ReadOnly] As Boolean
            Get
                Return _readOnly
            End Get
            Set(value As Boolean)
                _readOnly = value
                OnChanged()
            End Set
        End Property

        Friend Sub RaiseEditValueChanged(sender As Object)
            RaiseEvent EditValueChanged(sender, EventArgs.Empty)
        End Sub

        Protected Sub OnChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Public Overrides Sub EndInit()
            OnChanged()
        End Sub
    End Class

    Public Class RepositoryItemTextEdit
        Inherits RepositoryItem
        Private _casing As CharacterCasing

        Public ReadOnly Property Mask As New Mask.MaskProperties
        Public ReadOnly Property DisplayFormat As New FormatInfo
        Public ReadOnly Property EditFormat As New FormatInfo
        Public Property NullText As String = ""

        Public Property CharacterCasing As CharacterCasing
            Get
                Return _casing
            End Get
            Set(value As CharacterCasing)
                _casing = value
                OnChanged()
            End Set
        End Property
    End Class

    Public Class RepositoryItemMemoEdit
        Inherits RepositoryItemTextEdit
    End Class

    Public Class RepositoryItemHyperLinkEdit
        Inherits RepositoryItemTextEdit
    End Class

    Public Class RepositoryItemButtonEdit
        Inherits RepositoryItemTextEdit
        Public ReadOnly Property Buttons As New List(Of EditorButton)
        Public Property ButtonsStyle As BorderStyles
        Public Property TextEditStyle As TextEditStyles
    End Class

    Public Class RepositoryItemPopupBase
        Inherits RepositoryItemButtonEdit
        Public Property PopupBorderStyle As PopupBorderStyles
        Public Property CloseUpKey As KeyShortcut
    End Class

    Public Class RepositoryItemTimeEdit
        Inherits RepositoryItemPopupBase
    End Class

    Public Class RepositoryItemDateEdit
        Inherits RepositoryItemPopupBase
        Public ReadOnly Property CalendarTimeProperties As New RepositoryItemTimeEdit
        Public Property NullDate As Object
    End Class

    Public Class RepositoryItemComboBox
        Inherits RepositoryItemPopupBase
        Public ReadOnly Property Items As New List(Of Object)
    End Class

    Public Class RepositoryItemImageComboBox
        Inherits RepositoryItemPopupBase
        Public ReadOnly Property Items As New List(Of ImageComboBoxItem)
        Public Property SmallImages As Object
        Public Property LargeImages As Object
    End Class

    Public Class RepositoryItemImageEdit
        Inherits RepositoryItemPopupBase
        Public Property Images As Object
    End Class

    Public Class RepositoryItemLookUpEdit
        Inherits RepositoryItemPopupBase
        Private _dataSource As Object

        Public ReadOnly Property Columns As New List(Of LookUpColumnInfo)
        Public Property DisplayMember As String = ""
        Public Property ValueMember As String = ""

        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                _dataSource = value
                OnChanged()
            End Set
        End Property
    End Class

    Public Class RepositoryItemCheckEdit
        Inherits RepositoryItem
        Private _caption As String = ""

        Public Property NullStyle As StyleIndeterminate
        Public Property ValueChecked As Object = True
        Public Property ValueUnchecked As Object = False

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = value
                OnChanged()
            End Set
        End Property
    End Class

    Public Class RepositoryItemRadioGroup
        Inherits RepositoryItem
        Public ReadOnly Property Items As New List(Of RadioGroupItem)
    End Class
End Namespace
