<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmmagazine
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmmagazine))
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.chkactive = New DevExpress.XtraEditors.CheckEdit()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.btnnew = New DevExpress.XtraEditors.SimpleButton()
        Me.btnsave = New DevExpress.XtraEditors.SimpleButton()
        Me.btnclear = New DevExpress.XtraEditors.SimpleButton()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemImageComboBoxpaper = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.ImageCollection1 = New DevExpress.Utils.ImageCollection(Me.components)
        Me.txtpapercost = New DevExpress.XtraEditors.TextEdit()
        Me.txtpapersun = New DevExpress.XtraEditors.TextEdit()
        Me.txtpapersat = New DevExpress.XtraEditors.TextEdit()
        Me.txtpapermonfri = New DevExpress.XtraEditors.TextEdit()
        Me.txtpapershort = New DevExpress.XtraEditors.TextEdit()
        Me.txtpapername = New DevExpress.XtraEditors.TextEdit()
        Me.txtpaperid = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.chkactive.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel1.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBoxpaper, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImageCollection1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtpapercost.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtpapersun.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtpapersat.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtpapermonfri.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtpapershort.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtpapername.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtpaperid.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.chkactive)
        Me.LayoutControl1.Controls.Add(Me.FlowLayoutPanel1)
        Me.LayoutControl1.Controls.Add(Me.GridControl1)
        Me.LayoutControl1.Controls.Add(Me.txtpapercost)
        Me.LayoutControl1.Controls.Add(Me.txtpapersun)
        Me.LayoutControl1.Controls.Add(Me.txtpapersat)
        Me.LayoutControl1.Controls.Add(Me.txtpapermonfri)
        Me.LayoutControl1.Controls.Add(Me.txtpapershort)
        Me.LayoutControl1.Controls.Add(Me.txtpapername)
        Me.LayoutControl1.Controls.Add(Me.txtpaperid)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(907, 495, 250, 350)
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(1013, 693)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'chkactive
        '
        Me.chkactive.Location = New System.Drawing.Point(12, 180)
        Me.chkactive.Name = "chkactive"
        Me.chkactive.Properties.Caption = "Active"
        Me.chkactive.Size = New System.Drawing.Size(331, 19)
        Me.chkactive.StyleController = Me.LayoutControl1
        Me.chkactive.TabIndex = 13
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Controls.Add(Me.btnnew)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnsave)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnclear)
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(12, 203)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(331, 55)
        Me.FlowLayoutPanel1.TabIndex = 12
        '
        'btnnew
        '
        Me.btnnew.Location = New System.Drawing.Point(3, 3)
        Me.btnnew.Name = "btnnew"
        Me.btnnew.Size = New System.Drawing.Size(104, 49)
        Me.btnnew.TabIndex = 0
        Me.btnnew.Text = "&New"
        '
        'btnsave
        '
        Me.btnsave.Location = New System.Drawing.Point(113, 3)
        Me.btnsave.Name = "btnsave"
        Me.btnsave.Size = New System.Drawing.Size(104, 49)
        Me.btnsave.TabIndex = 1
        Me.btnsave.Text = "&Save"
        '
        'btnclear
        '
        Me.btnclear.Location = New System.Drawing.Point(223, 3)
        Me.btnclear.Name = "btnclear"
        Me.btnclear.Size = New System.Drawing.Size(104, 49)
        Me.btnclear.TabIndex = 2
        Me.btnclear.Text = "&Clear"
        '
        'GridControl1
        '
        Me.GridControl1.Location = New System.Drawing.Point(347, 28)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemImageComboBoxpaper})
        Me.GridControl1.Size = New System.Drawing.Size(654, 653)
        Me.GridControl1.TabIndex = 11
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.Appearance.Row.Options.UseTextOptions = True
        Me.GridView1.Appearance.Row.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsBehavior.ReadOnly = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Id"
        Me.GridColumn1.FieldName = "id"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Name"
        Me.GridColumn2.FieldName = "name"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "S_Name"
        Me.GridColumn3.FieldName = "shortname"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 2
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Rate M-F"
        Me.GridColumn4.DisplayFormat.FormatString = "n2"
        Me.GridColumn4.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn4.FieldName = "ratemonfr"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 3
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Rate Sat"
        Me.GridColumn5.DisplayFormat.FormatString = "n2"
        Me.GridColumn5.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn5.FieldName = "ratesat"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 4
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "Rate Sun"
        Me.GridColumn6.DisplayFormat.FormatString = "n2"
        Me.GridColumn6.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn6.FieldName = "ratesun"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 5
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "Cost"
        Me.GridColumn7.DisplayFormat.FormatString = "n2"
        Me.GridColumn7.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn7.FieldName = "cost"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 6
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "Active"
        Me.GridColumn8.ColumnEdit = Me.RepositoryItemImageComboBoxpaper
        Me.GridColumn8.FieldName = "active"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 7
        '
        'RepositoryItemImageComboBoxpaper
        '
        Me.RepositoryItemImageComboBoxpaper.AutoHeight = False
        Me.RepositoryItemImageComboBoxpaper.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageComboBoxpaper.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Active", "1", 0), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("In-Active", "0", 1)})
        Me.RepositoryItemImageComboBoxpaper.Name = "RepositoryItemImageComboBoxpaper"
        Me.RepositoryItemImageComboBoxpaper.PopupBorderStyle = DevExpress.XtraEditors.Controls.PopupBorderStyles.Simple
        Me.RepositoryItemImageComboBoxpaper.SmallImages = Me.ImageCollection1
        '
        'ImageCollection1
        '
        Me.ImageCollection1.ImageStream = CType(resources.GetObject("ImageCollection1.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.ImageCollection1.Images.SetKeyName(0, "accept.png")
        Me.ImageCollection1.Images.SetKeyName(1, "block.png")
        '
        'txtpapercost
        '
        Me.txtpapercost.EditValue = "0.00"
        Me.txtpapercost.Location = New System.Drawing.Point(109, 156)
        Me.txtpapercost.Name = "txtpapercost"
        Me.txtpapercost.Properties.Appearance.Options.UseTextOptions = True
        Me.txtpapercost.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtpapercost.Properties.DisplayFormat.FormatString = "n2"
        Me.txtpapercost.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtpapercost.Properties.EditFormat.FormatString = "n2"
        Me.txtpapercost.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtpapercost.Properties.Mask.EditMask = "n2"
        Me.txtpapercost.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtpapercost.Size = New System.Drawing.Size(92, 20)
        Me.txtpapercost.StyleController = Me.LayoutControl1
        Me.txtpapercost.TabIndex = 10
        '
        'txtpapersun
        '
        Me.txtpapersun.EditValue = "0.00"
        Me.txtpapersun.Location = New System.Drawing.Point(109, 132)
        Me.txtpapersun.Name = "txtpapersun"
        Me.txtpapersun.Properties.Appearance.Options.UseTextOptions = True
        Me.txtpapersun.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtpapersun.Properties.DisplayFormat.FormatString = "n2"
        Me.txtpapersun.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtpapersun.Properties.EditFormat.FormatString = "n2"
        Me.txtpapersun.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtpapersun.Properties.Mask.EditMask = "n2"
        Me.txtpapersun.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtpapersun.Size = New System.Drawing.Size(92, 20)
        Me.txtpapersun.StyleController = Me.LayoutControl1
        Me.txtpapersun.TabIndex = 9
        '
        'txtpapersat
        '
        Me.txtpapersat.EditValue = "0.00"
        Me.txtpapersat.Location = New System.Drawing.Point(109, 108)
        Me.txtpapersat.Name = "txtpapersat"
        Me.txtpapersat.Properties.Appearance.Options.UseTextOptions = True
        Me.txtpapersat.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtpapersat.Properties.DisplayFormat.FormatString = "n2"
        Me.txtpapersat.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtpapersat.Properties.EditFormat.FormatString = "n2"
        Me.txtpapersat.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtpapersat.Properties.Mask.EditMask = "n2"
        Me.txtpapersat.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtpapersat.Size = New System.Drawing.Size(92, 20)
        Me.txtpapersat.StyleController = Me.LayoutControl1
        Me.txtpapersat.TabIndex = 8
        '
        'txtpapermonfri
        '
        Me.txtpapermonfri.EditValue = "0.00"
        Me.txtpapermonfri.Location = New System.Drawing.Point(109, 84)
        Me.txtpapermonfri.Name = "txtpapermonfri"
        Me.txtpapermonfri.Properties.Appearance.Options.UseTextOptions = True
        Me.txtpapermonfri.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtpapermonfri.Properties.DisplayFormat.FormatString = "n2"
        Me.txtpapermonfri.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtpapermonfri.Properties.EditFormat.FormatString = "n2"
        Me.txtpapermonfri.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtpapermonfri.Properties.Mask.EditMask = "n2"
        Me.txtpapermonfri.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtpapermonfri.Size = New System.Drawing.Size(92, 20)
        Me.txtpapermonfri.StyleController = Me.LayoutControl1
        Me.txtpapermonfri.TabIndex = 7
        '
        'txtpapershort
        '
        Me.txtpapershort.Location = New System.Drawing.Point(109, 60)
        Me.txtpapershort.Name = "txtpapershort"
        Me.txtpapershort.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtpapershort.Size = New System.Drawing.Size(234, 20)
        Me.txtpapershort.StyleController = Me.LayoutControl1
        Me.txtpapershort.TabIndex = 6
        '
        'txtpapername
        '
        Me.txtpapername.Location = New System.Drawing.Point(109, 36)
        Me.txtpapername.Name = "txtpapername"
        Me.txtpapername.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtpapername.Size = New System.Drawing.Size(234, 20)
        Me.txtpapername.StyleController = Me.LayoutControl1
        Me.txtpapername.TabIndex = 5
        '
        'txtpaperid
        '
        Me.txtpaperid.Location = New System.Drawing.Point(109, 12)
        Me.txtpaperid.Name = "txtpaperid"
        Me.txtpaperid.Properties.ReadOnly = True
        Me.txtpaperid.Size = New System.Drawing.Size(234, 20)
        Me.txtpaperid.StyleController = Me.LayoutControl1
        Me.txtpaperid.TabIndex = 4
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.CustomizationFormText = "Root"
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.LayoutControlItem2, Me.LayoutControlItem4, Me.LayoutControlItem5, Me.LayoutControlItem6, Me.LayoutControlItem7, Me.LayoutControlItem8, Me.LayoutControlItem9, Me.EmptySpaceItem1, Me.LayoutControlItem10, Me.EmptySpaceItem2, Me.LayoutControlItem3})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(1013, 693)
        Me.LayoutControlGroup1.Text = "Root"
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.txtpaperid
        Me.LayoutControlItem1.CustomizationFormText = "PaperId :"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(335, 24)
        Me.LayoutControlItem1.Text = "PaperId :"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(94, 13)
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.txtpapername
        Me.LayoutControlItem2.CustomizationFormText = "Paper Name :"
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 24)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(335, 24)
        Me.LayoutControlItem2.Text = "Paper Name :"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(94, 13)
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.txtpapermonfri
        Me.LayoutControlItem4.CustomizationFormText = "Rate (Mon-Fri) :"
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 72)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(193, 24)
        Me.LayoutControlItem4.Text = "Rate (Mon-Fri) :"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(94, 13)
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.txtpapersat
        Me.LayoutControlItem5.CustomizationFormText = "Rate (Sat) :"
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 96)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(193, 24)
        Me.LayoutControlItem5.Text = "Rate (Sat) :"
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(94, 13)
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.txtpapersun
        Me.LayoutControlItem6.CustomizationFormText = "Rate (Sun) :"
        Me.LayoutControlItem6.Location = New System.Drawing.Point(0, 120)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(193, 24)
        Me.LayoutControlItem6.Text = "Rate (Sun) :"
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(94, 13)
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.txtpapercost
        Me.LayoutControlItem7.CustomizationFormText = "Purchase Cost :"
        Me.LayoutControlItem7.Location = New System.Drawing.Point(0, 144)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(193, 24)
        Me.LayoutControlItem7.Text = "Purchase Cost :"
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(94, 13)
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.GridControl1
        Me.LayoutControlItem8.CustomizationFormText = "Magazine Details "
        Me.LayoutControlItem8.Location = New System.Drawing.Point(335, 0)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(658, 673)
        Me.LayoutControlItem8.Text = "Magazine Details "
        Me.LayoutControlItem8.TextLocation = DevExpress.Utils.Locations.Top
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(94, 13)
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.Control = Me.FlowLayoutPanel1
        Me.LayoutControlItem9.CustomizationFormText = "LayoutControlItem9"
        Me.LayoutControlItem9.Location = New System.Drawing.Point(0, 191)
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.Size = New System.Drawing.Size(335, 59)
        Me.LayoutControlItem9.Text = "LayoutControlItem9"
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem9.TextToControlDistance = 0
        Me.LayoutControlItem9.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.CustomizationFormText = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 250)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(335, 423)
        Me.EmptySpaceItem1.Text = "EmptySpaceItem1"
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem10
        '
        Me.LayoutControlItem10.Control = Me.chkactive
        Me.LayoutControlItem10.CustomizationFormText = "LayoutControlItem10"
        Me.LayoutControlItem10.Location = New System.Drawing.Point(0, 168)
        Me.LayoutControlItem10.Name = "LayoutControlItem10"
        Me.LayoutControlItem10.Size = New System.Drawing.Size(335, 23)
        Me.LayoutControlItem10.Text = "LayoutControlItem10"
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem10.TextToControlDistance = 0
        Me.LayoutControlItem10.TextVisible = False
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.CustomizationFormText = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(193, 72)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(142, 96)
        Me.EmptySpaceItem2.Text = "EmptySpaceItem2"
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.txtpapershort
        Me.LayoutControlItem3.CustomizationFormText = "Paper Short Name :"
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 48)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(335, 24)
        Me.LayoutControlItem3.Text = "Paper Short Name :"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(94, 13)
        '
        'frmmagazine
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1013, 693)
        Me.Controls.Add(Me.LayoutControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Name = "frmmagazine"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Magazine"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.chkactive.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBoxpaper, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImageCollection1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtpapercost.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtpapersun.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtpapersat.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtpapermonfri.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtpapershort.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtpapername.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtpaperid.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents FlowLayoutPanel1 As FlowLayoutPanel
    Friend WithEvents btnnew As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnsave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnclear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents txtpapercost As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtpapersun As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtpapersat As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtpapermonfri As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtpapershort As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtpapername As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtpaperid As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents chkactive As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LayoutControlItem10 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemImageComboBoxpaper As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents ImageCollection1 As DevExpress.Utils.ImageCollection
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
End Class
