<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPurcahseEntry
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPurcahseEntry))
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.btnReset = New DevExpress.XtraEditors.SimpleButton()
        Me.btnsave = New DevExpress.XtraEditors.SimpleButton()
        Me.txtinvoiceno = New DevExpress.XtraEditors.TextEdit()
        Me.txtpurchasedate = New DevExpress.XtraEditors.DateEdit()
        Me.txtinvoicedate = New DevExpress.XtraEditors.DateEdit()
        Me.txtamount = New DevExpress.XtraEditors.TextEdit()
        Me.txtremarks = New DevExpress.XtraEditors.MemoEdit()
        Me.txttransno = New DevExpress.XtraEditors.TextEdit()
        Me.txtpayee = New DevExpress.XtraEditors.LookUpEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.txtinvoiceno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtpurchasedate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtpurchasedate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtinvoicedate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtinvoicedate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtamount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtremarks.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txttransno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtpayee.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.btnReset)
        Me.LayoutControl1.Controls.Add(Me.btnsave)
        Me.LayoutControl1.Controls.Add(Me.txtinvoiceno)
        Me.LayoutControl1.Controls.Add(Me.txtpurchasedate)
        Me.LayoutControl1.Controls.Add(Me.txtinvoicedate)
        Me.LayoutControl1.Controls.Add(Me.txtamount)
        Me.LayoutControl1.Controls.Add(Me.txtremarks)
        Me.LayoutControl1.Controls.Add(Me.txttransno)
        Me.LayoutControl1.Controls.Add(Me.txtpayee)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(810, 201, 250, 350)
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(513, 271)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'btnReset
        '
        Me.btnReset.Image = CType(resources.GetObject("btnReset.Image"), System.Drawing.Image)
        Me.btnReset.Location = New System.Drawing.Point(258, 221)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.Size = New System.Drawing.Size(243, 38)
        Me.btnReset.StyleController = Me.LayoutControl1
        Me.btnReset.TabIndex = 20
        Me.btnReset.Text = "Reset"
        '
        'btnsave
        '
        Me.btnsave.Image = CType(resources.GetObject("btnsave.Image"), System.Drawing.Image)
        Me.btnsave.Location = New System.Drawing.Point(12, 221)
        Me.btnsave.Name = "btnsave"
        Me.btnsave.Size = New System.Drawing.Size(242, 38)
        Me.btnsave.StyleController = Me.LayoutControl1
        Me.btnsave.TabIndex = 19
        Me.btnsave.Text = "Save"
        '
        'txtinvoiceno
        '
        Me.txtinvoiceno.Location = New System.Drawing.Point(92, 42)
        Me.txtinvoiceno.Name = "txtinvoiceno"
        Me.txtinvoiceno.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtinvoiceno.Properties.Appearance.Options.UseFont = True
        Me.txtinvoiceno.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtinvoiceno.Size = New System.Drawing.Size(162, 26)
        Me.txtinvoiceno.StyleController = Me.LayoutControl1
        Me.txtinvoiceno.TabIndex = 18
        '
        'txtpurchasedate
        '
        Me.txtpurchasedate.EditValue = Nothing
        Me.txtpurchasedate.Location = New System.Drawing.Point(338, 42)
        Me.txtpurchasedate.Name = "txtpurchasedate"
        Me.txtpurchasedate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtpurchasedate.Properties.Appearance.Options.UseFont = True
        Me.txtpurchasedate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtpurchasedate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtpurchasedate.Properties.CalendarTimeProperties.CloseUpKey = New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.F4)
        Me.txtpurchasedate.Properties.CalendarTimeProperties.DisplayFormat.FormatString = "d"
        Me.txtpurchasedate.Properties.CalendarTimeProperties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.txtpurchasedate.Properties.CalendarTimeProperties.EditFormat.FormatString = "d"
        Me.txtpurchasedate.Properties.CalendarTimeProperties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.txtpurchasedate.Properties.CalendarTimeProperties.PopupBorderStyle = DevExpress.XtraEditors.Controls.PopupBorderStyles.Default
        Me.txtpurchasedate.Size = New System.Drawing.Size(163, 26)
        Me.txtpurchasedate.StyleController = Me.LayoutControl1
        Me.txtpurchasedate.TabIndex = 18
        '
        'txtinvoicedate
        '
        Me.txtinvoicedate.EditValue = Nothing
        Me.txtinvoicedate.Location = New System.Drawing.Point(338, 12)
        Me.txtinvoicedate.Name = "txtinvoicedate"
        Me.txtinvoicedate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtinvoicedate.Properties.Appearance.Options.UseFont = True
        Me.txtinvoicedate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtinvoicedate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtinvoicedate.Properties.CalendarTimeProperties.CloseUpKey = New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.F4)
        Me.txtinvoicedate.Properties.CalendarTimeProperties.DisplayFormat.FormatString = "d"
        Me.txtinvoicedate.Properties.CalendarTimeProperties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.txtinvoicedate.Properties.CalendarTimeProperties.EditFormat.FormatString = "d"
        Me.txtinvoicedate.Properties.CalendarTimeProperties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.txtinvoicedate.Properties.CalendarTimeProperties.PopupBorderStyle = DevExpress.XtraEditors.Controls.PopupBorderStyles.Default
        Me.txtinvoicedate.Size = New System.Drawing.Size(163, 26)
        Me.txtinvoicedate.StyleController = Me.LayoutControl1
        Me.txtinvoicedate.TabIndex = 14
        '
        'txtamount
        '
        Me.txtamount.Location = New System.Drawing.Point(92, 112)
        Me.txtamount.Name = "txtamount"
        Me.txtamount.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtamount.Properties.Appearance.Options.UseFont = True
        Me.txtamount.Properties.DisplayFormat.FormatString = "n2"
        Me.txtamount.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtamount.Properties.EditFormat.FormatString = "n2"
        Me.txtamount.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtamount.Properties.Mask.EditMask = "n2"
        Me.txtamount.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtamount.Size = New System.Drawing.Size(162, 26)
        Me.txtamount.StyleController = Me.LayoutControl1
        Me.txtamount.TabIndex = 15
        '
        'txtremarks
        '
        Me.txtremarks.Location = New System.Drawing.Point(92, 142)
        Me.txtremarks.Name = "txtremarks"
        Me.txtremarks.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtremarks.Properties.Appearance.Options.UseFont = True
        Me.txtremarks.Size = New System.Drawing.Size(409, 75)
        Me.txtremarks.StyleController = Me.LayoutControl1
        Me.txtremarks.TabIndex = 16
        '
        'txttransno
        '
        Me.txttransno.Location = New System.Drawing.Point(92, 12)
        Me.txttransno.Name = "txttransno"
        Me.txttransno.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txttransno.Properties.Appearance.Options.UseFont = True
        Me.txttransno.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txttransno.Properties.ReadOnly = True
        Me.txttransno.Size = New System.Drawing.Size(162, 26)
        Me.txttransno.StyleController = Me.LayoutControl1
        Me.txttransno.TabIndex = 17
        '
        'txtpayee
        '
        Me.txtpayee.Location = New System.Drawing.Point(92, 72)
        Me.txtpayee.Name = "txtpayee"
        Me.txtpayee.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 18.0!)
        Me.txtpayee.Properties.Appearance.Options.UseFont = True
        Me.txtpayee.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtpayee.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Id", "Id"), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("PayeeName", 80, "PayeeName")})
        Me.txtpayee.Properties.DisplayMember = "PayeeName"
        Me.txtpayee.Properties.NullText = ""
        Me.txtpayee.Properties.ValueMember = "Id"
        Me.txtpayee.Size = New System.Drawing.Size(409, 36)
        Me.txtpayee.StyleController = Me.LayoutControl1
        Me.txtpayee.TabIndex = 7
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.CustomizationFormText = "Root"
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem2, Me.LayoutControlItem4, Me.LayoutControlItem1, Me.LayoutControlItem6, Me.LayoutControlItem5, Me.LayoutControlItem7, Me.LayoutControlItem8, Me.EmptySpaceItem1, Me.LayoutControlItem9, Me.LayoutControlItem10})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(513, 271)
        Me.LayoutControlGroup1.Text = "Root"
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.txttransno
        Me.LayoutControlItem2.CustomizationFormText = "Trans No :"
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(246, 30)
        Me.LayoutControlItem2.Text = "Trans No :"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(77, 13)
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.txtamount
        Me.LayoutControlItem4.CustomizationFormText = "Invoice Amt :"
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 100)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(246, 30)
        Me.LayoutControlItem4.Text = "Invoice Amt :"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(77, 13)
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.txtpayee
        Me.LayoutControlItem1.CustomizationFormText = "Supplier Name :"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 60)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(493, 40)
        Me.LayoutControlItem1.Text = "Supplier Name :"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(77, 13)
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.txtinvoicedate
        Me.LayoutControlItem6.CustomizationFormText = "Invoice Date :"
        Me.LayoutControlItem6.Location = New System.Drawing.Point(246, 0)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(247, 30)
        Me.LayoutControlItem6.Text = "Invoice Date :"
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(77, 13)
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.txtremarks
        Me.LayoutControlItem5.CustomizationFormText = "Remarks :"
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 130)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(493, 79)
        Me.LayoutControlItem5.Text = "Remarks :"
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(77, 13)
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.txtpurchasedate
        Me.LayoutControlItem7.CustomizationFormText = "Purchase Date :"
        Me.LayoutControlItem7.Location = New System.Drawing.Point(246, 30)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(247, 30)
        Me.LayoutControlItem7.Text = "Purchase Date :"
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(77, 13)
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.txtinvoiceno
        Me.LayoutControlItem8.CustomizationFormText = "Invoice No :"
        Me.LayoutControlItem8.Location = New System.Drawing.Point(0, 30)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(246, 30)
        Me.LayoutControlItem8.Text = "Invoice No :"
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(77, 13)
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.CustomizationFormText = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(246, 100)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(247, 30)
        Me.EmptySpaceItem1.Text = "EmptySpaceItem1"
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.Control = Me.btnsave
        Me.LayoutControlItem9.CustomizationFormText = "LayoutControlItem9"
        Me.LayoutControlItem9.Location = New System.Drawing.Point(0, 209)
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.Size = New System.Drawing.Size(246, 42)
        Me.LayoutControlItem9.Text = "LayoutControlItem9"
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem9.TextToControlDistance = 0
        Me.LayoutControlItem9.TextVisible = False
        '
        'LayoutControlItem10
        '
        Me.LayoutControlItem10.Control = Me.btnReset
        Me.LayoutControlItem10.CustomizationFormText = "LayoutControlItem10"
        Me.LayoutControlItem10.Location = New System.Drawing.Point(246, 209)
        Me.LayoutControlItem10.Name = "LayoutControlItem10"
        Me.LayoutControlItem10.Size = New System.Drawing.Size(247, 42)
        Me.LayoutControlItem10.Text = "LayoutControlItem10"
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem10.TextToControlDistance = 0
        Me.LayoutControlItem10.TextVisible = False
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LayoutControlItem3.AppearanceItemCaption.ForeColor = System.Drawing.Color.White
        Me.LayoutControlItem3.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem3.AppearanceItemCaption.Options.UseForeColor = True
        Me.LayoutControlItem3.Control = Me.txtpayee
        Me.LayoutControlItem3.CustomizationFormText = "A/C PAYEE :"
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 96)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(526, 42)
        Me.LayoutControlItem3.Text = "A/C PAYEE :"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(94, 13)
        Me.LayoutControlItem3.TextToControlDistance = 5
        '
        'frmPurcahseEntry
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(513, 271)
        Me.Controls.Add(Me.LayoutControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmPurcahseEntry"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PurcahseEntry"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.txtinvoiceno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtpurchasedate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtpurchasedate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtinvoicedate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtinvoicedate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtamount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtremarks.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txttransno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtpayee.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents txtpayee As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtinvoiceno As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtpurchasedate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents txtinvoicedate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents txtamount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtremarks As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents txttransno As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents btnReset As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnsave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem10 As DevExpress.XtraLayout.LayoutControlItem
End Class
