<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PfrmMain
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PfrmMain))
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.BarSubItem3 = New DevExpress.XtraBars.BarSubItem()
        Me.BarSubItem2 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem9 = New DevExpress.XtraBars.BarButtonItem()
        Me.barbtnuser = New DevExpress.XtraBars.BarButtonItem()
        Me.barbtnchequeprint = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItemAbout = New DevExpress.XtraBars.BarSubItem()
        Me.barprepdesign = New DevExpress.XtraBars.BarButtonItem()
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.BarStaticItem1 = New DevExpress.XtraBars.BarStaticItem()
        Me.BarStaticItem2 = New DevExpress.XtraBars.BarStaticItem()
        Me.BarStaticItem3 = New DevExpress.XtraBars.BarStaticItem()
        Me.BarStaticItem4 = New DevExpress.XtraBars.BarStaticItem()
        Me.BarStaticItem5 = New DevExpress.XtraBars.BarStaticItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.BarEditItem1 = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.BarSubItem1 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.M = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.lblbtngenerateinvoice = New DevExpress.XtraEditors.LabelControl()
        Me.lblbtnMaster = New DevExpress.XtraEditors.LabelControl()
        Me.lblbtnsettings = New DevExpress.XtraEditors.LabelControl()
        Me.lblbtnmagazine = New DevExpress.XtraEditors.LabelControl()
        Me.lblbtnareaemp = New DevExpress.XtraEditors.LabelControl()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1, Me.Bar3})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarStaticItem1, Me.BarStaticItem2, Me.BarStaticItem3, Me.BarStaticItem4, Me.BarStaticItem5, Me.BarEditItem1, Me.BarSubItemAbout, Me.BarSubItem1, Me.BarButtonItem1, Me.M, Me.BarButtonItem2, Me.BarButtonItem3, Me.BarButtonItem4, Me.BarSubItem2, Me.BarButtonItem5, Me.BarButtonItem6, Me.BarButtonItem7, Me.BarButtonItem8, Me.BarButtonItem9, Me.BarSubItem3, Me.barprepdesign, Me.barbtnuser, Me.barbtnchequeprint})
        Me.BarManager1.MaxItemId = 25
        Me.BarManager1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemTextEdit1})
        Me.BarManager1.StatusBar = Me.Bar3
        '
        'Bar1
        '
        Me.Bar1.BarName = "Tools"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem3), New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem2), New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItemAbout)})
        Me.Bar1.OptionsBar.AllowQuickCustomization = False
        Me.Bar1.OptionsBar.MultiLine = True
        Me.Bar1.OptionsBar.UseWholeRow = True
        Me.Bar1.Text = "Tools"
        '
        'BarSubItem3
        '
        Me.BarSubItem3.Caption = "&About"
        Me.BarSubItem3.Id = 21
        Me.BarSubItem3.Name = "BarSubItem3"
        '
        'BarSubItem2
        '
        Me.BarSubItem2.Caption = "&Menu"
        Me.BarSubItem2.Id = 15
        Me.BarSubItem2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem5), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem6), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem7), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem8), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BarButtonItem9, "", True, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(Me.barbtnuser), New DevExpress.XtraBars.LinkPersistInfo(Me.barbtnchequeprint)})
        Me.BarSubItem2.Name = "BarSubItem2"
        '
        'BarButtonItem5
        '
        Me.BarButtonItem5.Caption = "Master"
        Me.BarButtonItem5.Id = 16
        Me.BarButtonItem5.Name = "BarButtonItem5"
        '
        'BarButtonItem6
        '
        Me.BarButtonItem6.Caption = "Magazine"
        Me.BarButtonItem6.Id = 17
        Me.BarButtonItem6.Name = "BarButtonItem6"
        '
        'BarButtonItem7
        '
        Me.BarButtonItem7.Caption = "Area / Employee"
        Me.BarButtonItem7.Id = 18
        Me.BarButtonItem7.Name = "BarButtonItem7"
        '
        'BarButtonItem8
        '
        Me.BarButtonItem8.Caption = "Generate Invoice"
        Me.BarButtonItem8.Id = 19
        Me.BarButtonItem8.Name = "BarButtonItem8"
        '
        'BarButtonItem9
        '
        Me.BarButtonItem9.Caption = "Settings"
        Me.BarButtonItem9.Id = 20
        Me.BarButtonItem9.Name = "BarButtonItem9"
        '
        'barbtnuser
        '
        Me.barbtnuser.Caption = "User"
        Me.barbtnuser.Id = 23
        Me.barbtnuser.Name = "barbtnuser"
        '
        'barbtnchequeprint
        '
        Me.barbtnchequeprint.Caption = "Cheque Print"
        Me.barbtnchequeprint.Id = 24
        Me.barbtnchequeprint.Name = "barbtnchequeprint"
        '
        'BarSubItemAbout
        '
        Me.BarSubItemAbout.Caption = "&Report"
        Me.BarSubItemAbout.Id = 6
        Me.BarSubItemAbout.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.barprepdesign)})
        Me.BarSubItemAbout.Name = "BarSubItemAbout"
        '
        'barprepdesign
        '
        Me.barprepdesign.Caption = "Report Design"
        Me.barprepdesign.Id = 22
        Me.barprepdesign.Name = "barprepdesign"
        '
        'Bar3
        '
        Me.Bar3.BarName = "Status bar"
        Me.Bar3.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.Bar3.DockCol = 0
        Me.Bar3.DockRow = 0
        Me.Bar3.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarStaticItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.BarStaticItem2), New DevExpress.XtraBars.LinkPersistInfo(Me.BarStaticItem3), New DevExpress.XtraBars.LinkPersistInfo(Me.BarStaticItem4), New DevExpress.XtraBars.LinkPersistInfo(Me.BarStaticItem5)})
        Me.Bar3.OptionsBar.AllowQuickCustomization = False
        Me.Bar3.OptionsBar.DrawDragBorder = False
        Me.Bar3.OptionsBar.UseWholeRow = True
        Me.Bar3.Text = "Status bar"
        '
        'BarStaticItem1
        '
        Me.BarStaticItem1.Caption = "BarStaticItem1"
        Me.BarStaticItem1.Id = 0
        Me.BarStaticItem1.Name = "BarStaticItem1"
        Me.BarStaticItem1.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'BarStaticItem2
        '
        Me.BarStaticItem2.Caption = "BarStaticItem2"
        Me.BarStaticItem2.Id = 1
        Me.BarStaticItem2.Name = "BarStaticItem2"
        Me.BarStaticItem2.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'BarStaticItem3
        '
        Me.BarStaticItem3.Caption = "BarStaticItem3"
        Me.BarStaticItem3.Id = 2
        Me.BarStaticItem3.Name = "BarStaticItem3"
        Me.BarStaticItem3.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'BarStaticItem4
        '
        Me.BarStaticItem4.Caption = "BarStaticItem4"
        Me.BarStaticItem4.Id = 3
        Me.BarStaticItem4.Name = "BarStaticItem4"
        Me.BarStaticItem4.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'BarStaticItem5
        '
        Me.BarStaticItem5.Caption = "BarStaticItem5"
        Me.BarStaticItem5.Id = 4
        Me.BarStaticItem5.Name = "BarStaticItem5"
        Me.BarStaticItem5.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(1215, 29)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 713)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1215, 25)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 29)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 684)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1215, 29)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 684)
        '
        'BarEditItem1
        '
        Me.BarEditItem1.Caption = "About"
        Me.BarEditItem1.Edit = Me.RepositoryItemTextEdit1
        Me.BarEditItem1.Id = 5
        Me.BarEditItem1.Name = "BarEditItem1"
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'BarSubItem1
        '
        Me.BarSubItem1.Caption = "&Menu"
        Me.BarSubItem1.Id = 7
        Me.BarSubItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.M), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem2), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem3)})
        Me.BarSubItem1.Name = "BarSubItem1"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "Settings"
        Me.BarButtonItem1.Id = 8
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'M
        '
        Me.M.Caption = "Master"
        Me.M.Id = 9
        Me.M.Name = "M"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "Magazine"
        Me.BarButtonItem2.Id = 10
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "Area/ Employee"
        Me.BarButtonItem3.Id = 11
        Me.BarButtonItem3.Name = "BarButtonItem3"
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "BarButtonItem4"
        Me.BarButtonItem4.Id = 14
        Me.BarButtonItem4.Name = "BarButtonItem4"
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.TableLayoutPanel1)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 29)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(1215, 684)
        Me.LayoutControl1.TabIndex = 4
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.Gold
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel1.ColumnCount = 4
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.lblbtngenerateinvoice, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lblbtnMaster, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblbtnsettings, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblbtnmagazine, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblbtnareaemp, 3, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(12, 12)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1191, 660)
        Me.TableLayoutPanel1.TabIndex = 4
        '
        'lblbtngenerateinvoice
        '
        Me.lblbtngenerateinvoice.Appearance.BackColor = System.Drawing.Color.LightSlateGray
        Me.lblbtngenerateinvoice.Appearance.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblbtngenerateinvoice.Appearance.ForeColor = System.Drawing.Color.White
        Me.lblbtngenerateinvoice.Appearance.Image = CType(resources.GetObject("lblbtngenerateinvoice.Appearance.Image"), System.Drawing.Image)
        Me.lblbtngenerateinvoice.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblbtngenerateinvoice.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.lblbtngenerateinvoice.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblbtngenerateinvoice.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.lblbtngenerateinvoice.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblbtngenerateinvoice.LineStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.lblbtngenerateinvoice.Location = New System.Drawing.Point(4, 442)
        Me.lblbtngenerateinvoice.Name = "lblbtngenerateinvoice"
        Me.lblbtngenerateinvoice.Padding = New System.Windows.Forms.Padding(10)
        Me.lblbtngenerateinvoice.Size = New System.Drawing.Size(290, 214)
        Me.lblbtngenerateinvoice.TabIndex = 4
        Me.lblbtngenerateinvoice.Text = "Generate Invoice"
        '
        'lblbtnMaster
        '
        Me.lblbtnMaster.Appearance.BackColor = System.Drawing.Color.DodgerBlue
        Me.lblbtnMaster.Appearance.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblbtnMaster.Appearance.ForeColor = System.Drawing.Color.White
        Me.lblbtnMaster.Appearance.Image = CType(resources.GetObject("lblbtnMaster.Appearance.Image"), System.Drawing.Image)
        Me.lblbtnMaster.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblbtnMaster.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.lblbtnMaster.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblbtnMaster.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.lblbtnMaster.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblbtnMaster.LineStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.lblbtnMaster.Location = New System.Drawing.Point(301, 4)
        Me.lblbtnMaster.Name = "lblbtnMaster"
        Me.lblbtnMaster.Padding = New System.Windows.Forms.Padding(10)
        Me.lblbtnMaster.Size = New System.Drawing.Size(290, 212)
        Me.lblbtnMaster.TabIndex = 1
        Me.lblbtnMaster.Text = "Master"
        '
        'lblbtnsettings
        '
        Me.lblbtnsettings.Appearance.BackColor = System.Drawing.Color.MidnightBlue
        Me.lblbtnsettings.Appearance.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblbtnsettings.Appearance.ForeColor = System.Drawing.Color.White
        Me.lblbtnsettings.Appearance.Image = CType(resources.GetObject("lblbtnsettings.Appearance.Image"), System.Drawing.Image)
        Me.lblbtnsettings.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblbtnsettings.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.lblbtnsettings.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblbtnsettings.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.lblbtnsettings.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblbtnsettings.LineStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.lblbtnsettings.Location = New System.Drawing.Point(4, 4)
        Me.lblbtnsettings.Name = "lblbtnsettings"
        Me.lblbtnsettings.Padding = New System.Windows.Forms.Padding(10)
        Me.lblbtnsettings.Size = New System.Drawing.Size(290, 212)
        Me.lblbtnsettings.TabIndex = 0
        Me.lblbtnsettings.Text = "Settings"
        '
        'lblbtnmagazine
        '
        Me.lblbtnmagazine.Appearance.BackColor = System.Drawing.Color.DarkTurquoise
        Me.lblbtnmagazine.Appearance.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblbtnmagazine.Appearance.ForeColor = System.Drawing.Color.White
        Me.lblbtnmagazine.Appearance.Image = My.Resources.Resources._3
        Me.lblbtnmagazine.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblbtnmagazine.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.lblbtnmagazine.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblbtnmagazine.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.lblbtnmagazine.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblbtnmagazine.LineStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.lblbtnmagazine.Location = New System.Drawing.Point(598, 4)
        Me.lblbtnmagazine.Name = "lblbtnmagazine"
        Me.lblbtnmagazine.Padding = New System.Windows.Forms.Padding(10)
        Me.lblbtnmagazine.Size = New System.Drawing.Size(290, 212)
        Me.lblbtnmagazine.TabIndex = 2
        Me.lblbtnmagazine.Text = "Magazine"
        '
        'lblbtnareaemp
        '
        Me.lblbtnareaemp.Appearance.BackColor = System.Drawing.Color.Brown
        Me.lblbtnareaemp.Appearance.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblbtnareaemp.Appearance.ForeColor = System.Drawing.Color.White
        Me.lblbtnareaemp.Appearance.Image = CType(resources.GetObject("lblbtnareaemp.Appearance.Image"), System.Drawing.Image)
        Me.lblbtnareaemp.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblbtnareaemp.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.lblbtnareaemp.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblbtnareaemp.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.lblbtnareaemp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblbtnareaemp.LineStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.lblbtnareaemp.Location = New System.Drawing.Point(895, 4)
        Me.lblbtnareaemp.Name = "lblbtnareaemp"
        Me.lblbtnareaemp.Padding = New System.Windows.Forms.Padding(10)
        Me.lblbtnareaemp.Size = New System.Drawing.Size(292, 212)
        Me.lblbtnareaemp.TabIndex = 3
        Me.lblbtnareaemp.Text = "Area / Employee"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.CustomizationFormText = "LayoutControlGroup1"
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(1215, 684)
        Me.LayoutControlGroup1.Text = "LayoutControlGroup1"
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.TableLayoutPanel1
        Me.LayoutControlItem1.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(1195, 664)
        Me.LayoutControlItem1.Text = "LayoutControlItem1"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextToControlDistance = 0
        Me.LayoutControlItem1.TextVisible = False
        '
        'PfrmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1215, 738)
        Me.Controls.Add(Me.LayoutControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Name = "PfrmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Main Form"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblbtnsettings As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblbtnMaster As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblbtnmagazine As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblbtnareaemp As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblbtngenerateinvoice As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BarStaticItem1 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarStaticItem2 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarStaticItem3 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarStaticItem4 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarStaticItem5 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarEditItem1 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents BarSubItem2 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem8 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem9 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItemAbout As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarSubItem1 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents M As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem3 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents barprepdesign As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barbtnuser As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barbtnchequeprint As DevExpress.XtraBars.BarButtonItem
End Class
