<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPurchaseReport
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPurchaseReport))
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.popupcondownloadlist = New DevExpress.XtraEditors.PopupContainerControl()
        Me.btnClosepp = New DevExpress.XtraEditors.SimpleButton()
        Me.GridControlDownLoad = New DevExpress.XtraGrid.GridControl()
        Me.GridViewDownLoad = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.Barfromdate = New DevExpress.XtraBars.BarEditItem()
        Me.txtDateFrom = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.BartoDate = New DevExpress.XtraBars.BarEditItem()
        Me.txtDateTodate = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.barbtn = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem1 = New DevExpress.XtraBars.BarSubItem()
        Me.barbtnexportxls = New DevExpress.XtraBars.BarButtonItem()
        Me.barbtnrefere = New DevExpress.XtraBars.BarButtonItem()
        Me.barbtnpurchaseentry = New DevExpress.XtraBars.BarButtonItem()
        Me.barbtnupdatertn = New DevExpress.XtraBars.BarButtonItem()
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarEditItem1 = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemDateEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.BarStaticItem1 = New DevExpress.XtraBars.BarStaticItem()
        Me.barbtnexportpdf = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.RepositoryItemTextEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.ContextMenuPrintPreview = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.DoThePaymentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChangeToPendingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChangeToApprovedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChangeToCompletedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewInvoiceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditPurchaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeletePurchaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CashToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChequeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BankInToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn100 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemDateEditInv = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTextEditReturnamt = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTextEditBalanceAmt = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.RepositoryItemComboBoxStatus = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.RepositoryItemImageComboBoxStatus = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.ImageCollection1 = New DevExpress.Utils.ImageCollection(Me.components)
        Me.RepositoryItemImageComboBoxPaymentStatus = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.RepositoryItemDateInoice = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.RepositoryItemCheckMultiple = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.PopupMenu1 = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.SendWhatsAppToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.popupcondownloadlist, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.popupcondownloadlist.SuspendLayout()
        CType(Me.GridControlDownLoad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewDownLoad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDateFrom.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDateFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDateTodate.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDateTodate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemDateEdit1.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemDateEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuPrintPreview.SuspendLayout()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemDateEditInv.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemDateEditInv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEditReturnamt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEditBalanceAmt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemComboBoxStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBoxStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImageCollection1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBoxPaymentStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemDateInoice.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemDateInoice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckMultiple, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.popupcondownloadlist)
        Me.LayoutControl1.Controls.Add(Me.GridControl1)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 47)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(1232, 713)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'popupcondownloadlist
        '
        Me.popupcondownloadlist.Controls.Add(Me.btnClosepp)
        Me.popupcondownloadlist.Controls.Add(Me.GridControlDownLoad)
        Me.popupcondownloadlist.Location = New System.Drawing.Point(329, 158)
        Me.popupcondownloadlist.Name = "popupcondownloadlist"
        Me.popupcondownloadlist.Size = New System.Drawing.Size(510, 219)
        Me.popupcondownloadlist.TabIndex = 5
        '
        'btnClosepp
        '
        Me.btnClosepp.Location = New System.Drawing.Point(432, 193)
        Me.btnClosepp.Name = "btnClosepp"
        Me.btnClosepp.Size = New System.Drawing.Size(75, 23)
        Me.btnClosepp.TabIndex = 1
        Me.btnClosepp.Text = "Close"
        '
        'GridControlDownLoad
        '
        Me.GridControlDownLoad.Location = New System.Drawing.Point(3, 3)
        Me.GridControlDownLoad.MainView = Me.GridViewDownLoad
        Me.GridControlDownLoad.MenuManager = Me.BarManager1
        Me.GridControlDownLoad.Name = "GridControlDownLoad"
        Me.GridControlDownLoad.Size = New System.Drawing.Size(504, 188)
        Me.GridControlDownLoad.TabIndex = 0
        Me.GridControlDownLoad.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewDownLoad})
        '
        'GridViewDownLoad
        '
        Me.GridViewDownLoad.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.GridViewDownLoad.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridViewDownLoad.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridViewDownLoad.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridViewDownLoad.Appearance.Row.Options.UseTextOptions = True
        Me.GridViewDownLoad.Appearance.Row.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridViewDownLoad.AppearancePrint.Row.Options.UseTextOptions = True
        Me.GridViewDownLoad.AppearancePrint.Row.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridViewDownLoad.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn4, Me.GridColumn11})
        Me.GridViewDownLoad.GridControl = Me.GridControlDownLoad
        Me.GridViewDownLoad.Name = "GridViewDownLoad"
        Me.GridViewDownLoad.OptionsBehavior.Editable = False
        Me.GridViewDownLoad.OptionsBehavior.ReadOnly = True
        Me.GridViewDownLoad.OptionsView.ShowGroupPanel = False
        Me.GridViewDownLoad.RowHeight = 30
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Link"
        Me.GridColumn4.FieldName = "Link"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 0
        Me.GridColumn4.Width = 349
        '
        'GridColumn11
        '
        Me.GridColumn11.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridColumn11.AppearanceHeader.Options.UseFont = True
        Me.GridColumn11.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn11.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn11.Caption = "FileName"
        Me.GridColumn11.FieldName = "FileName"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 1
        Me.GridColumn11.Width = 137
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1, Me.Bar3})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarEditItem1, Me.BarStaticItem1, Me.Barfromdate, Me.BartoDate, Me.barbtn, Me.BarSubItem1, Me.barbtnexportxls, Me.barbtnexportpdf, Me.barbtnrefere, Me.BarButtonItem2, Me.BarButtonItem3, Me.barbtnpurchaseentry, Me.barbtnupdatertn})
        Me.BarManager1.MaxItemId = 17
        Me.BarManager1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemDateEdit1, Me.RepositoryItemTextEdit1, Me.txtDateFrom, Me.RepositoryItemTextEdit2, Me.txtDateTodate})
        Me.BarManager1.StatusBar = Me.Bar3
        '
        'Bar1
        '
        Me.Bar1.BarName = "Tools"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.FloatLocation = New System.Drawing.Point(2252, 66)
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.Width, Me.Barfromdate, "", True, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.Standard), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.Width, Me.BartoDate, "", True, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.Standard), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.Width, Me.barbtn, "", True, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.Standard), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.Width, Me.BarSubItem1, "", True, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.Standard), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.Width, Me.barbtnrefere, "", True, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.Standard), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.Width, Me.barbtnpurchaseentry, "", True, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.Standard), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.Width, Me.barbtnupdatertn, "", True, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.Standard)})
        Me.Bar1.OptionsBar.UseWholeRow = True
        Me.Bar1.Text = "Tools"
        '
        'Barfromdate
        '
        Me.Barfromdate.Caption = "From Date :"
        Me.Barfromdate.Edit = Me.txtDateFrom
        Me.Barfromdate.Id = 4
        Me.Barfromdate.Name = "Barfromdate"
        Me.Barfromdate.Width = 113
        '
        'txtDateFrom
        '
        Me.txtDateFrom.AutoHeight = False
        Me.txtDateFrom.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtDateFrom.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtDateFrom.CalendarTimeProperties.CloseUpKey = New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.F4)
        Me.txtDateFrom.CalendarTimeProperties.PopupBorderStyle = DevExpress.XtraEditors.Controls.PopupBorderStyles.Default
        Me.txtDateFrom.Name = "txtDateFrom"
        '
        'BartoDate
        '
        Me.BartoDate.Caption = "To Date :"
        Me.BartoDate.Edit = Me.txtDateTodate
        Me.BartoDate.Id = 7
        Me.BartoDate.Name = "BartoDate"
        Me.BartoDate.Width = 116
        '
        'txtDateTodate
        '
        Me.txtDateTodate.AutoHeight = False
        Me.txtDateTodate.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtDateTodate.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtDateTodate.CalendarTimeProperties.CloseUpKey = New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.F4)
        Me.txtDateTodate.CalendarTimeProperties.PopupBorderStyle = DevExpress.XtraEditors.Controls.PopupBorderStyles.Default
        Me.txtDateTodate.Name = "txtDateTodate"
        '
        'barbtn
        '
        Me.barbtn.Caption = "Go"
        Me.barbtn.Glyph = CType(resources.GetObject("barbtn.Glyph"), System.Drawing.Image)
        Me.barbtn.Id = 8
        Me.barbtn.LargeGlyph = CType(resources.GetObject("barbtn.LargeGlyph"), System.Drawing.Image)
        Me.barbtn.Name = "barbtn"
        '
        'BarSubItem1
        '
        Me.BarSubItem1.Caption = "Export "
        Me.BarSubItem1.Glyph = CType(resources.GetObject("BarSubItem1.Glyph"), System.Drawing.Image)
        Me.BarSubItem1.Id = 9
        Me.BarSubItem1.LargeGlyph = CType(resources.GetObject("BarSubItem1.LargeGlyph"), System.Drawing.Image)
        Me.BarSubItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.barbtnexportxls)})
        Me.BarSubItem1.Name = "BarSubItem1"
        '
        'barbtnexportxls
        '
        Me.barbtnexportxls.Caption = "Preview"
        Me.barbtnexportxls.Glyph = CType(resources.GetObject("barbtnexportxls.Glyph"), System.Drawing.Image)
        Me.barbtnexportxls.Id = 10
        Me.barbtnexportxls.LargeGlyph = CType(resources.GetObject("barbtnexportxls.LargeGlyph"), System.Drawing.Image)
        Me.barbtnexportxls.Name = "barbtnexportxls"
        '
        'barbtnrefere
        '
        Me.barbtnrefere.Caption = "ReLoad"
        Me.barbtnrefere.Glyph = CType(resources.GetObject("barbtnrefere.Glyph"), System.Drawing.Image)
        Me.barbtnrefere.Id = 12
        Me.barbtnrefere.LargeGlyph = CType(resources.GetObject("barbtnrefere.LargeGlyph"), System.Drawing.Image)
        Me.barbtnrefere.Name = "barbtnrefere"
        '
        'barbtnpurchaseentry
        '
        Me.barbtnpurchaseentry.Caption = "Purchase Entry"
        Me.barbtnpurchaseentry.Glyph = CType(resources.GetObject("barbtnpurchaseentry.Glyph"), System.Drawing.Image)
        Me.barbtnpurchaseentry.Id = 15
        Me.barbtnpurchaseentry.Name = "barbtnpurchaseentry"
        '
        'barbtnupdatertn
        '
        Me.barbtnupdatertn.Caption = "Update Return"
        Me.barbtnupdatertn.Id = 16
        Me.barbtnupdatertn.Name = "barbtnupdatertn"
        '
        'Bar3
        '
        Me.Bar3.BarName = "Status bar"
        Me.Bar3.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.Bar3.DockCol = 0
        Me.Bar3.DockRow = 0
        Me.Bar3.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.Bar3.OptionsBar.AllowQuickCustomization = False
        Me.Bar3.OptionsBar.DrawDragBorder = False
        Me.Bar3.OptionsBar.UseWholeRow = True
        Me.Bar3.Text = "Status bar"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(1232, 47)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 760)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1232, 23)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 47)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 713)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1232, 47)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 713)
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "BarButtonItem1"
        Me.BarButtonItem1.Id = 0
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'BarEditItem1
        '
        Me.BarEditItem1.Caption = "BarEditItem1"
        Me.BarEditItem1.Edit = Me.RepositoryItemDateEdit1
        Me.BarEditItem1.Id = 1
        Me.BarEditItem1.Name = "BarEditItem1"
        '
        'RepositoryItemDateEdit1
        '
        Me.RepositoryItemDateEdit1.AutoHeight = False
        Me.RepositoryItemDateEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemDateEdit1.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemDateEdit1.CalendarTimeProperties.CloseUpKey = New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.F4)
        Me.RepositoryItemDateEdit1.CalendarTimeProperties.PopupBorderStyle = DevExpress.XtraEditors.Controls.PopupBorderStyles.Default
        Me.RepositoryItemDateEdit1.Name = "RepositoryItemDateEdit1"
        '
        'BarStaticItem1
        '
        Me.BarStaticItem1.Caption = "From Date :"
        Me.BarStaticItem1.Id = 2
        Me.BarStaticItem1.Name = "BarStaticItem1"
        Me.BarStaticItem1.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'barbtnexportpdf
        '
        Me.barbtnexportpdf.Caption = "Export Pdf"
        Me.barbtnexportpdf.Glyph = CType(resources.GetObject("barbtnexportpdf.Glyph"), System.Drawing.Image)
        Me.barbtnexportpdf.Id = 11
        Me.barbtnexportpdf.LargeGlyph = CType(resources.GetObject("barbtnexportpdf.LargeGlyph"), System.Drawing.Image)
        Me.barbtnexportpdf.Name = "barbtnexportpdf"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "Print Preview"
        Me.BarButtonItem2.Id = 13
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "DownLoad"
        Me.BarButtonItem3.Id = 14
        Me.BarButtonItem3.Name = "BarButtonItem3"
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'RepositoryItemTextEdit2
        '
        Me.RepositoryItemTextEdit2.AutoHeight = False
        Me.RepositoryItemTextEdit2.Name = "RepositoryItemTextEdit2"
        '
        'GridControl1
        '
        Me.GridControl1.ContextMenuStrip = Me.ContextMenuPrintPreview
        Me.GridControl1.Location = New System.Drawing.Point(2, 18)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.MenuManager = Me.BarManager1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit1, Me.RepositoryItemComboBoxStatus, Me.RepositoryItemImageComboBoxStatus, Me.RepositoryItemImageComboBoxPaymentStatus, Me.RepositoryItemDateInoice, Me.RepositoryItemCheckMultiple, Me.RepositoryItemDateEditInv, Me.RepositoryItemTextEditReturnamt, Me.RepositoryItemTextEditBalanceAmt})
        Me.GridControl1.Size = New System.Drawing.Size(1228, 693)
        Me.GridControl1.TabIndex = 4
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'ContextMenuPrintPreview
        '
        Me.ContextMenuPrintPreview.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DoThePaymentToolStripMenuItem, Me.ChangeToPendingToolStripMenuItem, Me.ChangeToApprovedToolStripMenuItem, Me.ChangeToCompletedToolStripMenuItem, Me.ViewInvoiceToolStripMenuItem, Me.EditPurchaseToolStripMenuItem, Me.DeletePurchaseToolStripMenuItem, Me.ToolStripMenuItem1, Me.SendWhatsAppToolStripMenuItem})
        Me.ContextMenuPrintPreview.Name = "PrintPreview"
        Me.ContextMenuPrintPreview.Size = New System.Drawing.Size(194, 224)
        '
        'DoThePaymentToolStripMenuItem
        '
        Me.DoThePaymentToolStripMenuItem.Image = CType(resources.GetObject("DoThePaymentToolStripMenuItem.Image"), System.Drawing.Image)
        Me.DoThePaymentToolStripMenuItem.Name = "DoThePaymentToolStripMenuItem"
        Me.DoThePaymentToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.DoThePaymentToolStripMenuItem.Text = "Do The Payment"
        '
        'ChangeToPendingToolStripMenuItem
        '
        Me.ChangeToPendingToolStripMenuItem.Image = CType(resources.GetObject("ChangeToPendingToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ChangeToPendingToolStripMenuItem.Name = "ChangeToPendingToolStripMenuItem"
        Me.ChangeToPendingToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.ChangeToPendingToolStripMenuItem.Text = "Change To Pending"
        '
        'ChangeToApprovedToolStripMenuItem
        '
        Me.ChangeToApprovedToolStripMenuItem.Image = CType(resources.GetObject("ChangeToApprovedToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ChangeToApprovedToolStripMenuItem.Name = "ChangeToApprovedToolStripMenuItem"
        Me.ChangeToApprovedToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.ChangeToApprovedToolStripMenuItem.Text = "Change To Approved"
        '
        'ChangeToCompletedToolStripMenuItem
        '
        Me.ChangeToCompletedToolStripMenuItem.Image = CType(resources.GetObject("ChangeToCompletedToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ChangeToCompletedToolStripMenuItem.Name = "ChangeToCompletedToolStripMenuItem"
        Me.ChangeToCompletedToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.ChangeToCompletedToolStripMenuItem.Text = "Change To Completed"
        '
        'ViewInvoiceToolStripMenuItem
        '
        Me.ViewInvoiceToolStripMenuItem.Image = CType(resources.GetObject("ViewInvoiceToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ViewInvoiceToolStripMenuItem.Name = "ViewInvoiceToolStripMenuItem"
        Me.ViewInvoiceToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.ViewInvoiceToolStripMenuItem.Text = "View Invoice"
        '
        'EditPurchaseToolStripMenuItem
        '
        Me.EditPurchaseToolStripMenuItem.Image = CType(resources.GetObject("EditPurchaseToolStripMenuItem.Image"), System.Drawing.Image)
        Me.EditPurchaseToolStripMenuItem.Name = "EditPurchaseToolStripMenuItem"
        Me.EditPurchaseToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.EditPurchaseToolStripMenuItem.Text = "Edit Purchase"
        '
        'DeletePurchaseToolStripMenuItem
        '
        Me.DeletePurchaseToolStripMenuItem.Image = CType(resources.GetObject("DeletePurchaseToolStripMenuItem.Image"), System.Drawing.Image)
        Me.DeletePurchaseToolStripMenuItem.Name = "DeletePurchaseToolStripMenuItem"
        Me.DeletePurchaseToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.DeletePurchaseToolStripMenuItem.Text = "Delete Purchase"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CashToolStripMenuItem, Me.ChequeToolStripMenuItem, Me.BankInToolStripMenuItem})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(193, 22)
        Me.ToolStripMenuItem1.Text = "Payment Update"
        Me.ToolStripMenuItem1.Visible = False
        '
        'CashToolStripMenuItem
        '
        Me.CashToolStripMenuItem.Name = "CashToolStripMenuItem"
        Me.CashToolStripMenuItem.Size = New System.Drawing.Size(115, 22)
        Me.CashToolStripMenuItem.Text = "Cash"
        '
        'ChequeToolStripMenuItem
        '
        Me.ChequeToolStripMenuItem.Name = "ChequeToolStripMenuItem"
        Me.ChequeToolStripMenuItem.Size = New System.Drawing.Size(115, 22)
        Me.ChequeToolStripMenuItem.Text = "Cheque"
        '
        'BankInToolStripMenuItem
        '
        Me.BankInToolStripMenuItem.Name = "BankInToolStripMenuItem"
        Me.BankInToolStripMenuItem.Size = New System.Drawing.Size(115, 22)
        Me.BankInToolStripMenuItem.Text = "Bank In"
        '
        'GridView1
        '
        Me.GridView1.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.GridView1.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GridView1.Appearance.FocusedRow.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView1.Appearance.FocusedRow.Options.UseFont = True
        Me.GridView1.Appearance.FooterPanel.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.FooterPanel.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.GridView1.Appearance.SelectedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GridView1.Appearance.SelectedRow.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridView1.Appearance.SelectedRow.Options.UseFont = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn8, Me.GridColumn100, Me.GridColumn6, Me.GridColumn7, Me.GridColumn9, Me.GridColumn10, Me.GridColumn5, Me.GridColumn12, Me.GridColumn13, Me.GridColumn14})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.GroupCount = 1
        Me.GridView1.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "pim_pur_amt", Me.GridColumn3, ""), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "pim_pur_returnamt", Me.GridColumn12, ""), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "pim_pur_balamt", Me.GridColumn13, "")})
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.AutoExpandAllGroups = True
        Me.GridView1.OptionsSelection.MultiSelect = True
        Me.GridView1.OptionsView.GroupFooterShowMode = DevExpress.XtraGrid.Views.Grid.GroupFooterShowMode.VisibleAlways
        Me.GridView1.OptionsView.ShowAutoFilterRow = True
        Me.GridView1.OptionsView.ShowChildrenInGroupPanel = True
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupedColumns = True
        Me.GridView1.RowHeight = 30
        Me.GridView1.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumn9, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'GridColumn1
        '
        Me.GridColumn1.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn1.Caption = "SupplierName"
        Me.GridColumn1.FieldName = "SupplierName"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.OptionsColumn.AllowFocus = False
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 3
        Me.GridColumn1.Width = 239
        '
        'GridColumn2
        '
        Me.GridColumn2.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridColumn2.AppearanceCell.Options.UseFont = True
        Me.GridColumn2.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn2.Caption = "InvNo"
        Me.GridColumn2.FieldName = "pim_pur_invno"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.OptionsColumn.AllowFocus = False
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 4
        Me.GridColumn2.Width = 69
        '
        'GridColumn3
        '
        Me.GridColumn3.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridColumn3.AppearanceCell.Options.UseFont = True
        Me.GridColumn3.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn3.Caption = "InvAmt"
        Me.GridColumn3.DisplayFormat.FormatString = "n2"
        Me.GridColumn3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn3.FieldName = "pim_pur_amt"
        Me.GridColumn3.GroupFormat.FormatString = "n2"
        Me.GridColumn3.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowEdit = False
        Me.GridColumn3.OptionsColumn.AllowFocus = False
        Me.GridColumn3.SortMode = DevExpress.XtraGrid.ColumnSortMode.Default
        Me.GridColumn3.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "pim_pur_amt", "", "0.00")})
        Me.GridColumn3.Tag = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 6
        Me.GridColumn3.Width = 93
        '
        'GridColumn8
        '
        Me.GridColumn8.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridColumn8.AppearanceCell.Options.UseFont = True
        Me.GridColumn8.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn8.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn8.Caption = "PayStatus"
        Me.GridColumn8.FieldName = "PaymentStatus"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.OptionsColumn.AllowEdit = False
        Me.GridColumn8.OptionsColumn.AllowFocus = False
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 9
        Me.GridColumn8.Width = 81
        '
        'GridColumn100
        '
        Me.GridColumn100.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn100.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn100.Caption = "InvDate"
        Me.GridColumn100.DisplayFormat.FormatString = "d"
        Me.GridColumn100.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn100.FieldName = "pim_inv_date"
        Me.GridColumn100.Name = "GridColumn100"
        Me.GridColumn100.OptionsColumn.AllowEdit = False
        Me.GridColumn100.OptionsColumn.AllowFocus = False
        Me.GridColumn100.Visible = True
        Me.GridColumn100.VisibleIndex = 5
        Me.GridColumn100.Width = 97
        '
        'GridColumn6
        '
        Me.GridColumn6.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn6.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn6.Caption = "Sup_Id"
        Me.GridColumn6.FieldName = "pim_sup_id"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.OptionsColumn.AllowEdit = False
        Me.GridColumn6.OptionsColumn.AllowFocus = False
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 1
        Me.GridColumn6.Width = 68
        '
        'GridColumn7
        '
        Me.GridColumn7.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn7.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn7.Caption = "Status"
        Me.GridColumn7.FieldName = "pim_pur_status"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.OptionsColumn.AllowEdit = False
        Me.GridColumn7.OptionsColumn.AllowFocus = False
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 10
        Me.GridColumn7.Width = 67
        '
        'GridColumn9
        '
        Me.GridColumn9.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn9.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn9.Caption = "RecDate"
        Me.GridColumn9.ColumnEdit = Me.RepositoryItemDateEditInv
        Me.GridColumn9.DisplayFormat.FormatString = "d"
        Me.GridColumn9.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn9.FieldName = "pim_rec_date"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.OptionsColumn.AllowEdit = False
        Me.GridColumn9.OptionsColumn.AllowFocus = False
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 2
        Me.GridColumn9.Width = 101
        '
        'RepositoryItemDateEditInv
        '
        Me.RepositoryItemDateEditInv.AutoHeight = False
        Me.RepositoryItemDateEditInv.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemDateEditInv.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemDateEditInv.CalendarTimeProperties.CloseUpKey = New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.F4)
        Me.RepositoryItemDateEditInv.CalendarTimeProperties.DisplayFormat.FormatString = "d"
        Me.RepositoryItemDateEditInv.CalendarTimeProperties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.RepositoryItemDateEditInv.CalendarTimeProperties.EditFormat.FormatString = "d"
        Me.RepositoryItemDateEditInv.CalendarTimeProperties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.RepositoryItemDateEditInv.CalendarTimeProperties.Mask.EditMask = "d"
        Me.RepositoryItemDateEditInv.CalendarTimeProperties.PopupBorderStyle = DevExpress.XtraEditors.Controls.PopupBorderStyles.Default
        Me.RepositoryItemDateEditInv.Name = "RepositoryItemDateEditInv"
        Me.RepositoryItemDateEditInv.NullDate = New Date(2024, 11, 21, 22, 10, 48, 253)
        '
        'GridColumn10
        '
        Me.GridColumn10.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn10.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn10.Caption = "TranId"
        Me.GridColumn10.DisplayFormat.FormatString = "d"
        Me.GridColumn10.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn10.FieldName = "pim_id"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.OptionsColumn.AllowEdit = False
        Me.GridColumn10.OptionsColumn.AllowFocus = False
        Me.GridColumn10.SortMode = DevExpress.XtraGrid.ColumnSortMode.Default
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 0
        Me.GridColumn10.Width = 70
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Notes"
        Me.GridColumn5.FieldName = "pim_pur_notes"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.OptionsColumn.AllowEdit = False
        Me.GridColumn5.OptionsColumn.AllowFocus = False
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 11
        Me.GridColumn5.Width = 127
        '
        'GridColumn12
        '
        Me.GridColumn12.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn12.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn12.Caption = "ReturnAmt"
        Me.GridColumn12.ColumnEdit = Me.RepositoryItemTextEditReturnamt
        Me.GridColumn12.DisplayFormat.FormatString = "n2"
        Me.GridColumn12.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn12.FieldName = "pim_pur_returnamt"
        Me.GridColumn12.GroupFormat.FormatString = "n2"
        Me.GridColumn12.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum)})
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 7
        Me.GridColumn12.Width = 98
        '
        'RepositoryItemTextEditReturnamt
        '
        Me.RepositoryItemTextEditReturnamt.AutoHeight = False
        Me.RepositoryItemTextEditReturnamt.EditFormat.FormatString = "n2"
        Me.RepositoryItemTextEditReturnamt.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemTextEditReturnamt.Mask.EditMask = "n2"
        Me.RepositoryItemTextEditReturnamt.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.RepositoryItemTextEditReturnamt.Mask.UseMaskAsDisplayFormat = True
        Me.RepositoryItemTextEditReturnamt.Name = "RepositoryItemTextEditReturnamt"
        '
        'GridColumn13
        '
        Me.GridColumn13.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.GridColumn13.AppearanceCell.Options.UseFont = True
        Me.GridColumn13.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn13.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn13.Caption = "BalanceAmt"
        Me.GridColumn13.ColumnEdit = Me.RepositoryItemTextEditBalanceAmt
        Me.GridColumn13.DisplayFormat.FormatString = "n2"
        Me.GridColumn13.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn13.FieldName = "pim_pur_balamt"
        Me.GridColumn13.GroupFormat.FormatString = "n2"
        Me.GridColumn13.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.OptionsColumn.AllowEdit = False
        Me.GridColumn13.OptionsColumn.AllowFocus = False
        Me.GridColumn13.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum)})
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 8
        Me.GridColumn13.Width = 80
        '
        'RepositoryItemTextEditBalanceAmt
        '
        Me.RepositoryItemTextEditBalanceAmt.AutoHeight = False
        Me.RepositoryItemTextEditBalanceAmt.DisplayFormat.FormatString = "n2"
        Me.RepositoryItemTextEditBalanceAmt.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemTextEditBalanceAmt.EditFormat.FormatString = "n2"
        Me.RepositoryItemTextEditBalanceAmt.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemTextEditBalanceAmt.Mask.EditMask = "n2"
        Me.RepositoryItemTextEditBalanceAmt.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.RepositoryItemTextEditBalanceAmt.Mask.UseMaskAsDisplayFormat = True
        Me.RepositoryItemTextEditBalanceAmt.Name = "RepositoryItemTextEditBalanceAmt"
        '
        'GridColumn14
        '
        Me.GridColumn14.Caption = "PayType"
        Me.GridColumn14.FieldName = "pim_pay_type"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 12
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.RepositoryItemMemoEdit1.Appearance.Options.UseFont = True
        Me.RepositoryItemMemoEdit1.Appearance.Options.UseTextOptions = True
        Me.RepositoryItemMemoEdit1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        '
        'RepositoryItemComboBoxStatus
        '
        Me.RepositoryItemComboBoxStatus.AutoHeight = False
        Me.RepositoryItemComboBoxStatus.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBoxStatus.Items.AddRange(New Object() {"Pending", "Cancel", "Pass"})
        Me.RepositoryItemComboBoxStatus.Name = "RepositoryItemComboBoxStatus"
        '
        'RepositoryItemImageComboBoxStatus
        '
        Me.RepositoryItemImageComboBoxStatus.AutoHeight = False
        Me.RepositoryItemImageComboBoxStatus.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.RepositoryItemImageComboBoxStatus.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.RepositoryItemImageComboBoxStatus.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Pass", "0", 0), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Cancel", "1", 1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Pending", "2", 2)})
        Me.RepositoryItemImageComboBoxStatus.LargeImages = Me.ImageCollection1
        Me.RepositoryItemImageComboBoxStatus.Name = "RepositoryItemImageComboBoxStatus"
        Me.RepositoryItemImageComboBoxStatus.PopupBorderStyle = DevExpress.XtraEditors.Controls.PopupBorderStyles.UltraFlat
        '
        'ImageCollection1
        '
        Me.ImageCollection1.ImageStream = CType(resources.GetObject("ImageCollection1.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.ImageCollection1.Images.SetKeyName(0, "accept.png")
        Me.ImageCollection1.Images.SetKeyName(1, "cancel-16x16.png")
        Me.ImageCollection1.Images.SetKeyName(2, "FindFilter.Icon.png")
        Me.ImageCollection1.Images.SetKeyName(3, "pgheadersortdown.png")
        Me.ImageCollection1.Images.SetKeyName(4, "pgheadersortup.png")
        '
        'RepositoryItemImageComboBoxPaymentStatus
        '
        Me.RepositoryItemImageComboBoxPaymentStatus.Appearance.Options.UseTextOptions = True
        Me.RepositoryItemImageComboBoxPaymentStatus.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.RepositoryItemImageComboBoxPaymentStatus.AutoHeight = False
        Me.RepositoryItemImageComboBoxPaymentStatus.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.RepositoryItemImageComboBoxPaymentStatus.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("In", "In", 3), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Out", "Out", 4)})
        Me.RepositoryItemImageComboBoxPaymentStatus.LargeImages = Me.ImageCollection1
        Me.RepositoryItemImageComboBoxPaymentStatus.Name = "RepositoryItemImageComboBoxPaymentStatus"
        Me.RepositoryItemImageComboBoxPaymentStatus.PopupBorderStyle = DevExpress.XtraEditors.Controls.PopupBorderStyles.UltraFlat
        '
        'RepositoryItemDateInoice
        '
        Me.RepositoryItemDateInoice.AutoHeight = False
        Me.RepositoryItemDateInoice.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.RepositoryItemDateInoice.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.RepositoryItemDateInoice.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemDateInoice.CalendarTimeProperties.CloseUpKey = New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.F4)
        Me.RepositoryItemDateInoice.CalendarTimeProperties.PopupBorderStyle = DevExpress.XtraEditors.Controls.PopupBorderStyles.Default
        Me.RepositoryItemDateInoice.Name = "RepositoryItemDateInoice"
        '
        'RepositoryItemCheckMultiple
        '
        Me.RepositoryItemCheckMultiple.AutoHeight = False
        Me.RepositoryItemCheckMultiple.Caption = "Check"
        Me.RepositoryItemCheckMultiple.Name = "RepositoryItemCheckMultiple"
        Me.RepositoryItemCheckMultiple.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.RepositoryItemCheckMultiple.ValueChecked = CType(1S, Short)
        Me.RepositoryItemCheckMultiple.ValueUnchecked = CType(0S, Short)
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.AppearanceGroup.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LayoutControlGroup1.AppearanceGroup.Options.UseBackColor = True
        Me.LayoutControlGroup1.CustomizationFormText = "LayoutControlGroup1"
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.True
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(1232, 713)
        Me.LayoutControlGroup1.Text = "LayoutControlGroup1"
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.AppearanceItemCaption.ForeColor = System.Drawing.Color.White
        Me.LayoutControlItem1.AppearanceItemCaption.Options.UseForeColor = True
        Me.LayoutControlItem1.Control = Me.GridControl1
        Me.LayoutControlItem1.CustomizationFormText = "Details Report"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(1232, 713)
        Me.LayoutControlItem1.Text = "Details Report"
        Me.LayoutControlItem1.TextLocation = DevExpress.Utils.Locations.Left
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(68, 13)
        '
        'PopupMenu1
        '
        Me.PopupMenu1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem2)})
        Me.PopupMenu1.Manager = Me.BarManager1
        Me.PopupMenu1.Name = "PopupMenu1"
        '
        'SendWhatsAppToolStripMenuItem
        '
        Me.SendWhatsAppToolStripMenuItem.Name = "SendWhatsAppToolStripMenuItem"
        Me.SendWhatsAppToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.SendWhatsAppToolStripMenuItem.Text = "Send WhatsApp"
        '
        'frmPurchaseReport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1232, 783)
        Me.Controls.Add(Me.LayoutControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Name = "frmPurchaseReport"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Purcahse Report"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.popupcondownloadlist, System.ComponentModel.ISupportInitialize).EndInit()
        Me.popupcondownloadlist.ResumeLayout(False)
        CType(Me.GridControlDownLoad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewDownLoad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDateFrom.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDateFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDateTodate.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDateTodate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemDateEdit1.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemDateEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuPrintPreview.ResumeLayout(False)
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemDateEditInv.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemDateEditInv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEditReturnamt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEditBalanceAmt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemComboBoxStatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBoxStatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImageCollection1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBoxPaymentStatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemDateInoice.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemDateInoice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckMultiple, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents Barfromdate As DevExpress.XtraBars.BarEditItem
    Friend WithEvents txtDateFrom As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents BartoDate As DevExpress.XtraBars.BarEditItem
    Friend WithEvents txtDateTodate As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents barbtn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarEditItem1 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemDateEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents BarStaticItem1 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents RepositoryItemTextEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemMemoEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents GridColumn100 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemComboBoxStatus As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents RepositoryItemImageComboBoxStatus As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents ImageCollection1 As DevExpress.Utils.ImageCollection
    Friend WithEvents BarSubItem1 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents barbtnexportxls As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barbtnexportpdf As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barbtnrefere As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemImageComboBoxPaymentStatus As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ContextMenuPrintPreview As ContextMenuStrip
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PopupMenu1 As DevExpress.XtraBars.PopupMenu
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DoThePaymentToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ChangeToPendingToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ChangeToApprovedToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ChangeToCompletedToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ViewInvoiceToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents popupcondownloadlist As DevExpress.XtraEditors.PopupContainerControl
    Friend WithEvents btnClosepp As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridControlDownLoad As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewDownLoad As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents barbtnpurchaseentry As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RepositoryItemDateInoice As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents EditPurchaseToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DeletePurchaseToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents RepositoryItemCheckMultiple As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents RepositoryItemDateEditInv As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemTextEditReturnamt As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents RepositoryItemTextEditBalanceAmt As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents barbtnupdatertn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents CashToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ChequeToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents BankInToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SendWhatsAppToolStripMenuItem As ToolStripMenuItem
End Class
