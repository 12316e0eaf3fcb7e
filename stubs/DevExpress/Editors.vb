' Stand-in for the DevExpress library: editors, buttons, labels, panels, the radio group and the message box.
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors
    Public Enum LabelAutoSizeMode
        [Default]
        None
    End Enum

    Public Enum ImageLocation
        [Default]
        MiddleCenter
    End Enum

    Public NotInheritable Class XtraMessageBox
        Private Sub New()
        End Sub

        ''' <summary>
        ''' XtraMessageBox.Show in this stub opens the plain Windows Forms MessageBox with the same
        ''' arguments, while DevExpress draws its own skinned dialog.
        ''' </summary>
        Public Shared Function Show(text As String, caption As String, buttons As MessageBoxButtons, icon As MessageBoxIcon) As DialogResult
            Return MessageBox.Show(text, caption, buttons, icon)
        End Function

        Public Shared Function Show(text As String, caption As String, buttons As MessageBoxButtons, icon As MessageBoxIcon, defaultButton As MessageBoxDefaultButton) As DialogResult
            Return MessageBox.Show(text, caption, buttons, icon, defaultButton)
        End Function
    End Class

    ' A text box whose EditValue and Text agree; the base of the other text editors.
    Public Class TextEdit
        Inherits TextBox
        Private _editValue As Object
        Private _settingValue As Boolean
        Protected ReadOnly _properties As RepositoryItemTextEdit

        Public Event EditValueChanged As EventHandler

        Public Sub New()
            _properties = CreateProperties()
            AddHandler _properties.Changed, Sub() ApplyProperties()
        End Sub

        Protected Overridable Function CreateProperties() As RepositoryItemTextEdit
            Return New RepositoryItemTextEdit
        End Function

        Public ReadOnly Property Properties As RepositoryItemTextEdit
            Get
                Return _properties
            End Get
        End Property

        ''' <summary>
        ''' StyleController is only stored and never read in this stub, unlike DevExpress, where an
        ''' assigned style controller's appearance and border settings are applied to the editor.
        ''' </summary>
        Public Property StyleController As Object

        Public Overridable Property EditValue As Object
            Get
                Return _editValue
            End Get
            Set(value As Object)
                _editValue = value
                _settingValue = True
                Text = FormatValue(value)
                _settingValue = False
                RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Protected Overridable Function FormatValue(value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            If _properties.Mask.MaskType = Mask.MaskType.Numeric AndAlso _properties.Mask.EditMask <> "" AndAlso TypeOf value IsNot String AndAlso IsNumeric(value) Then
                Return CDec(value).ToString(_properties.Mask.EditMask)
            End If
            Return CStr(value)
        End Function

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            If Not _settingValue Then
                _editValue = If(Text = "" AndAlso _properties.Mask.MaskType = Mask.MaskType.Numeric, Nothing, Text)
                RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            End If
            MyBase.OnTextChanged(e)
        End Sub

        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            ApplyProperties()
        End Sub

        Protected Overridable Sub ApplyProperties()
            [ReadOnly] = _properties.ReadOnly
            CharacterCasing = _properties.CharacterCasing
            If _properties.Appearance.Options.UseFont AndAlso _properties.Appearance.Font IsNot Nothing Then Font = _properties.Appearance.Font
            Select Case _properties.Appearance.TextOptions.HAlignment
                Case HorzAlignment.Center : TextAlign = HorizontalAlignment.Center
                Case HorzAlignment.Far : TextAlign = HorizontalAlignment.Right
            End Select
        End Sub
    End Class

    Public Class MemoEdit
        Inherits TextEdit

        Public Sub New()
            Multiline = True
            ScrollBars = ScrollBars.Vertical
        End Sub

        Protected Overrides Function CreateProperties() As RepositoryItemTextEdit
            Return New RepositoryItemMemoEdit
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemMemoEdit
            Get
                Return DirectCast(_properties, RepositoryItemMemoEdit)
            End Get
        End Property
    End Class

    ' A text box with a small button over its right end (the button sits in the same parent, kept in place).
    Public Class ButtonEdit
        Inherits TextEdit
        Private ReadOnly _button As New Button With {.TabStop = False, .Image = Glyph(False)}

        Public Event ButtonClick As ButtonPressedEventHandler

        Public Sub New()
            AddHandler _button.Click, Sub() OnButtonClick()
        End Sub

        Protected Overrides Sub OnParentChanged(e As EventArgs)
            MyBase.OnParentChanged(e)
            If Parent IsNot Nothing Then Parent.Controls.Add(_button)
            PlaceButton()
        End Sub

        Protected Overrides Sub OnLayout(e As LayoutEventArgs)
            MyBase.OnLayout(e)
            PlaceButton()
        End Sub

        Protected Overrides Sub OnVisibleChanged(e As EventArgs)
            MyBase.OnVisibleChanged(e)
            _button.Visible = Visible
        End Sub

        ' Three dots, or a down arrow for a combo button.
        Private Shared Function Glyph(combo As Boolean) As Image
            Dim b As New Bitmap(9, 5)
            Using g As Graphics = Graphics.FromImage(b)
                If combo Then
                    g.FillPolygon(Brushes.Black, {New Point(0, 0), New Point(9, 0), New Point(4, 5)})
                Else
                    For x As Integer = 0 To 8 Step 4
                        g.FillRectangle(Brushes.Black, x, 3, 2, 2)
                    Next
                End If
            End Using
            Return b
        End Function

        Private Sub PlaceButton()
            _button.Bounds = New Rectangle(Right - 24, Top + 1, 23, Height - 2)
            _button.BringToFront()
        End Sub

        Protected Overrides Function CreateProperties() As RepositoryItemTextEdit
            Return New RepositoryItemButtonEdit
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemButtonEdit
            Get
                Return DirectCast(_properties, RepositoryItemButtonEdit)
            End Get
        End Property

        Protected Overridable Sub OnButtonClick()
            Dim b As EditorButton = If(Properties.Buttons.Count > 0, Properties.Buttons(0), New EditorButton)
            RaiseEvent ButtonClick(Me, New ButtonPressedEventArgs(b))
        End Sub

        Protected Overrides Sub ApplyProperties()
            MyBase.ApplyProperties()
            If Properties.Buttons.Count > 0 AndAlso Properties.Buttons(0).Kind = ButtonPredefines.Combo Then _button.Image = Glyph(True)
        End Sub
    End Class

    ' Keeps the date text it is given; a Date set as EditValue shows as dd/MM/yyyy. The button opens a calendar.
    Public Class DateEdit
        Inherits ButtonEdit

        Protected Overrides Function CreateProperties() As RepositoryItemTextEdit
            Return New RepositoryItemDateEdit
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemDateEdit
            Get
                Return DirectCast(_properties, RepositoryItemDateEdit)
            End Get
        End Property

        Public Overrides Property EditValue As Object
            Get
                Dim v As Object = MyBase.EditValue
                Dim d As Date
                If TypeOf v Is String Then
                    If CStr(v) = "" Then Return Nothing
                    If Date.TryParseExact(CStr(v), {"dd/MM/yyyy", "dd-MM-yyyy"}, Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, d) Then Return d
                End If
                Return v
            End Get
            Set(value As Object)
                MyBase.EditValue = value
            End Set
        End Property

        ''' <summary>
        ''' A Date always shows as dd/MM/yyyy in the invariant culture here, whatever mask or
        ''' display format the properties hold, unlike DevExpress, which follows the current
        ''' culture's date pattern unless a format is set.
        ''' </summary>
        Protected Overrides Function FormatValue(value As Object) As String
            If TypeOf value Is Date Then Return CDate(value).ToString("dd/MM/yyyy", Globalization.CultureInfo.InvariantCulture)
            Return MyBase.FormatValue(value)
        End Function

        Protected Overrides Sub OnButtonClick()
            Dim cal As New MonthCalendar With {.MaxSelectionCount = 1}
            Dim v As Object = EditValue
            If TypeOf v Is Date Then cal.SetDate(CDate(v))
            Dim drop As New ToolStripDropDown With {.Padding = Padding.Empty}
            drop.Items.Add(New ToolStripControlHost(cal) With {.Margin = Padding.Empty, .Padding = Padding.Empty})
            AddHandler cal.DateSelected, Sub(s, e)
                                             EditValue = e.Start
                                             drop.Close()
                                         End Sub
            drop.Show(Me, 0, Height)
        End Sub
    End Class

    ' A drop-down list of the DataSource rows by DisplayMember; EditValue is the chosen row's ValueMember value.
    Public Class LookUpEdit
        Inherits ComboBox
        Private ReadOnly _properties As New RepositoryItemLookUpEdit
        Private ReadOnly _rows As New List(Of DataRow)
        Private _editValue As Object
        Private _filling As Boolean

        Public Sub New()
            AddHandler _properties.Changed, Sub() Fill()
        End Sub

        Public ReadOnly Property Properties As RepositoryItemLookUpEdit
            Get
                Return _properties
            End Get
        End Property

        Public Property StyleController As Object

        Public Property EditValue As Object
            Get
                Return _editValue
            End Get
            Set(value As Object)
                _editValue = value
                ShowValue()
            End Set
        End Property

        Private Sub Fill()
            Dim shown As String = Text
            _filling = True
            Items.Clear()
            _rows.Clear()
            ' Only a DataTable source fills the list; any other DataSource, such as a List or a
            ' BindingSource, leaves it empty in this stub, unlike DevExpress, which takes any list
            ' source.
            Dim table As DataTable = TryCast(_properties.DataSource, DataTable)
            If table IsNot Nothing Then
                For Each row As DataRow In table.Rows
                    _rows.Add(row)
                    Items.Add(If(table.Columns.Contains(_properties.DisplayMember), row(_properties.DisplayMember), row(0)).ToString())
                Next
            End If
            If _properties.Appearance.Options.UseFont AndAlso _properties.Appearance.Font IsNot Nothing Then Font = _properties.Appearance.Font
            Enabled = Not _properties.ReadOnly
            _filling = False
            If _editValue IsNot Nothing Then
                ShowValue()
            Else
                Text = shown
            End If
        End Sub

        Private Sub ShowValue()
            _filling = True
            SelectedIndex = -1
            Text = ""
            If _editValue IsNot Nothing Then
                For i As Integer = 0 To _rows.Count - 1
                    If ValueOf(i) IsNot Nothing AndAlso ValueOf(i).ToString() = _editValue.ToString() Then
                        SelectedIndex = i
                        Exit For
                    End If
                Next
            End If
            _filling = False
        End Sub

        Private Function ValueOf(i As Integer) As Object
            Dim row As DataRow = _rows(i)
            Return If(row.Table.Columns.Contains(_properties.ValueMember), row(_properties.ValueMember), Nothing)
        End Function

        Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
            If Not _filling AndAlso SelectedIndex >= 0 Then _editValue = ValueOf(SelectedIndex)
            MyBase.OnSelectedIndexChanged(e)
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            If Not _filling AndAlso (SelectedIndex < 0 OrElse CStr(Items(SelectedIndex)) <> Text) Then
                Dim i As Integer = FindStringExact(Text)
                _editValue = If(i >= 0, ValueOf(i), Nothing)
                If i >= 0 AndAlso SelectedIndex <> i Then SelectedIndex = i
            End If
            MyBase.OnTextChanged(e)
        End Sub

        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            Fill()
        End Sub
    End Class

    Public Class CheckEdit
        Inherits CheckBox
        Private ReadOnly _properties As New RepositoryItemCheckEdit

        Public Sub New()
            AddHandler _properties.Changed, Sub()
                                                 Text = _properties.Caption
                                                 AutoCheck = Not _properties.ReadOnly
                                             End Sub
        End Sub

        Public ReadOnly Property Properties As RepositoryItemCheckEdit
            Get
                Return _properties
            End Get
        End Property

        Public Property StyleController As Object
    End Class

    Public Class SimpleButton
        Inherits Button

        Public Sub New()
            TextImageRelation = TextImageRelation.ImageBeforeText
        End Sub

        Public Property StyleController As Object
    End Class

    Public Class LabelControl
        Inherits Label

        Public ReadOnly Property Appearance As New AppearanceObject
        Public Shadows Property AutoSizeMode As LabelAutoSizeMode
        Public Shadows Property BorderStyle As BorderStyles
        Public Property LineStyle As System.Drawing.Drawing2D.DashStyle

        ''' <summary>
        ''' Appearance is copied onto the label only once, when the control is first created, so
        ''' later changes to Appearance have no effect here, unlike DevExpress, where they show at
        ''' once.
        ''' </summary>
        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            If Not Appearance.BackColor.IsEmpty Then BackColor = Appearance.BackColor
            If Not Appearance.ForeColor.IsEmpty Then ForeColor = Appearance.ForeColor
            If Appearance.Font IsNot Nothing Then Font = Appearance.Font
            If Appearance.Image IsNot Nothing Then Image = Appearance.Image
            If AutoSizeMode = LabelAutoSizeMode.None Then AutoSize = False
            If BorderStyle = BorderStyles.Flat Then MyBase.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            ' ContentAlignment values are 2 ^ (column + 4 * row).
            Dim column As Integer = If(Appearance.TextOptions.HAlignment = HorzAlignment.Center, 1, If(Appearance.TextOptions.HAlignment = HorzAlignment.Far, 2, 0))
            Dim row As Integer = If(Appearance.TextOptions.VAlignment = VertAlignment.Bottom, 2, 1)
            TextAlign = CType(CInt(2 ^ (column + 4 * row)), ContentAlignment)
        End Sub
    End Class

    Public Class PanelControl
        Inherits Panel
        Implements ISupportInitialize

        Public ReadOnly Property Appearance As New AppearanceObject
        Public Shadows Property BorderStyle As BorderStyles

        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            If Appearance.Options.UseBackColor Then BackColor = Appearance.BackColor
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ' Hidden until Show is called.
    Public Class PopupContainerControl
        Inherits PanelControl

        Public Sub New()
            Visible = False
            MyBase.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        End Sub

        Public Shadows Sub Show()
            MyBase.Show()
            BringToFront()
        End Sub
    End Class

    ' A column of radio buttons, one per Properties.Items entry.
    Public Class RadioGroup
        Inherits FlowLayoutPanel
        Private ReadOnly _properties As New RepositoryItemRadioGroup
        Private _selectedIndex As Integer = -1

        Public Sub New()
            FlowDirection = FlowDirection.TopDown
            AddHandler _properties.Changed, Sub() Build()
        End Sub

        Public ReadOnly Property Properties As RepositoryItemRadioGroup
            Get
                Return _properties
            End Get
        End Property

        Public Property SelectedIndex As Integer
            Get
                Return _selectedIndex
            End Get
            Set(value As Integer)
                _selectedIndex = value
                If Controls.Count <> _properties.Items.Count Then Build()
                For i As Integer = 0 To Controls.Count - 1
                    DirectCast(Controls(i), RadioButton).Checked = (i = value)
                Next
            End Set
        End Property

        Private Sub Build()
            Controls.Clear()
            For i As Integer = 0 To _properties.Items.Count - 1
                Dim index As Integer = i
                Dim rb As New RadioButton With {.Text = _properties.Items(i).Description, .AutoSize = True, .Checked = (i = _selectedIndex)}
                AddHandler rb.CheckedChanged, Sub()
                                                  If rb.Checked Then _selectedIndex = index
                                              End Sub
                Controls.Add(rb)
            Next
        End Sub

        Protected Overrides Sub OnCreateControl()
            Build()
            MyBase.OnCreateControl()
        End Sub
    End Class
End Namespace
