Partial Class frmClientData
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure Is required by the Windows Form Designer
    'It can be modified Using the Windows Form Designer.  
    'Do Not modify it Using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmClientData))
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.LayoutControl2 = New DevExpress.XtraLayout.LayoutControl()
        Me.txtdifence2 = New DevExpress.XtraEditors.TextEdit()
        Me.txtdifence1 = New DevExpress.XtraEditors.TextEdit()
        Me.txtclientCode = New DevExpress.XtraEditors.TextEdit()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.btnNew = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrint = New DevExpress.XtraEditors.SimpleButton()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.chkclientactive = New DevExpress.XtraEditors.CheckEdit()
        Me.txtclientotherinfo = New System.Windows.Forms.RichTextBox()
        Me.txtclientcourt = New DevExpress.XtraEditors.TextEdit()
        Me.txtclientveichleinfo = New DevExpress.XtraEditors.TextEdit()
        Me.txtclientfileno = New DevExpress.XtraEditors.TextEdit()
        Me.txtaddress = New System.Windows.Forms.RichTextBox()
        Me.txtclientemail = New DevExpress.XtraEditors.TextEdit()
        Me.txtclientphone = New DevExpress.XtraEditors.TextEdit()
        Me.txtclientic = New DevExpress.XtraEditors.TextEdit()
        Me.txtclientname = New DevExpress.XtraEditors.TextEdit()
        Me.txtclientid = New DevExpress.XtraEditors.TextEdit()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.txtclientfileopendate = New DevExpress.XtraEditors.DateEdit()
        Me.txtclientaccidentdate = New DevExpress.XtraEditors.DateEdit()
        Me.txtclientclosedate = New DevExpress.XtraEditors.DateEdit()
        Me.txtagent = New DevExpress.XtraEditors.LookUpEdit()
        Me.txtclientinsuranceno = New DevExpress.XtraEditors.LookUpEdit()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.SimpleLabelItem1 = New DevExpress.XtraLayout.SimpleLabelItem()
        Me.LayoutControlItem18 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.SimpleSeparator1 = New DevExpress.XtraLayout.SimpleSeparator()
        Me.SimpleSeparator4 = New DevExpress.XtraLayout.SimpleSeparator()
        Me.SimpleSeparator10 = New DevExpress.XtraLayout.SimpleSeparator()
        Me.SimpleSeparator11 = New DevExpress.XtraLayout.SimpleSeparator()
        Me.SimpleSeparator12 = New DevExpress.XtraLayout.SimpleSeparator()
        Me.SimpleSeparator13 = New DevExpress.XtraLayout.SimpleSeparator()
        Me.SimpleSeparator14 = New DevExpress.XtraLayout.SimpleSeparator()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.SimpleSeparator5 = New DevExpress.XtraLayout.SimpleSeparator()
        Me.SimpleSeparator15 = New DevExpress.XtraLayout.SimpleSeparator()
        Me.LayoutControlItem19 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem29 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem13 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem16 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem12 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem14 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem15 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem4 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem37 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem17 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.SimpleSeparator6 = New DevExpress.XtraLayout.SimpleSeparator()
        Me.SimpleSeparator7 = New DevExpress.XtraLayout.SimpleSeparator()
        Me.SimpleSeparator8 = New DevExpress.XtraLayout.SimpleSeparator()
        Me.SimpleSeparator16 = New DevExpress.XtraLayout.SimpleSeparator()
        Me.SimpleSeparator17 = New DevExpress.XtraLayout.SimpleSeparator()
        Me.SimpleSeparator19 = New DevExpress.XtraLayout.SimpleSeparator()
        Me.SimpleSeparator3 = New DevExpress.XtraLayout.SimpleSeparator()
        Me.SimpleSeparator20 = New DevExpress.XtraLayout.SimpleSeparator()
        Me.SimpleSeparator21 = New DevExpress.XtraLayout.SimpleSeparator()
        Me.SimpleSeparator22 = New DevExpress.XtraLayout.SimpleSeparator()
        Me.SimpleSeparator23 = New DevExpress.XtraLayout.SimpleSeparator()
        Me.SimpleSeparator24 = New DevExpress.XtraLayout.SimpleSeparator()
        Me.SimpleSeparator42 = New DevExpress.XtraLayout.SimpleSeparator()
        Me.SimpleSeparator2 = New DevExpress.XtraLayout.SimpleSeparator()
        Me.SimpleSeparator9 = New DevExpress.XtraLayout.SimpleSeparator()
        Me.LayoutControlItem38 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.LayoutControl3 = New DevExpress.XtraLayout.LayoutControl()
        Me.txtledgerId = New DevExpress.XtraEditors.TextEdit()
        Me.btnClear = New DevExpress.XtraEditors.SimpleButton()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumnRefID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btndeposit = New DevExpress.XtraEditors.SimpleButton()
        Me.btngetDtls = New DevExpress.XtraEditors.SimpleButton()
        Me.txtcurrentbalance = New DevExpress.XtraEditors.TextEdit()
        Me.txtopeningbalance = New DevExpress.XtraEditors.TextEdit()
        Me.txtopenDate = New DevExpress.XtraEditors.TextEdit()
        Me.txtledgername = New DevExpress.XtraEditors.TextEdit()
        Me.txtaccountID = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem20 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem21 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem22 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem23 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem24 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem25 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.SimpleSeparator25 = New DevExpress.XtraLayout.SimpleSeparator()
        Me.SimpleSeparator26 = New DevExpress.XtraLayout.SimpleSeparator()
        Me.SimpleSeparator27 = New DevExpress.XtraLayout.SimpleSeparator()
        Me.SimpleSeparator28 = New DevExpress.XtraLayout.SimpleSeparator()
        Me.SimpleSeparator29 = New DevExpress.XtraLayout.SimpleSeparator()
        Me.SimpleSeparator30 = New DevExpress.XtraLayout.SimpleSeparator()
        Me.SimpleSeparator31 = New DevExpress.XtraLayout.SimpleSeparator()
        Me.SimpleSeparator32 = New DevExpress.XtraLayout.SimpleSeparator()
        Me.LayoutControlItem26 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.SimpleSeparator33 = New DevExpress.XtraLayout.SimpleSeparator()
        Me.LayoutControlItem27 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.SimpleSeparator34 = New DevExpress.XtraLayout.SimpleSeparator()
        Me.LayoutControlItem28 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem39 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.LayoutControl4 = New DevExpress.XtraLayout.LayoutControl()
        Me.btnCreateFolder = New DevExpress.XtraEditors.SimpleButton()
        Me.txtautocode = New DevExpress.XtraEditors.TextEdit()
        Me.btnListofFiles = New DevExpress.XtraEditors.SimpleButton()
        Me.btnUpLoad = New DevExpress.XtraEditors.SimpleButton()
        Me.GridControl3 = New DevExpress.XtraGrid.GridControl()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemButtonEditDownload = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemButtonEditDelete = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.txtfilename = New DevExpress.XtraEditors.TextEdit()
        Me.btnBrowse = New DevExpress.XtraEditors.ButtonEdit()
        Me.LayoutControlGroup4 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem30 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem31 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem32 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem33 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem34 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.SimpleSeparator35 = New DevExpress.XtraLayout.SimpleSeparator()
        Me.SimpleSeparator36 = New DevExpress.XtraLayout.SimpleSeparator()
        Me.SimpleSeparator37 = New DevExpress.XtraLayout.SimpleSeparator()
        Me.SimpleSeparator38 = New DevExpress.XtraLayout.SimpleSeparator()
        Me.SimpleSeparator39 = New DevExpress.XtraLayout.SimpleSeparator()
        Me.SimpleSeparator40 = New DevExpress.XtraLayout.SimpleSeparator()
        Me.LayoutControlItem35 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem36 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.btnagentlist = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl2.SuspendLayout()
        CType(Me.txtdifence2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtdifence1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtclientCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel1.SuspendLayout()
        CType(Me.chkclientactive.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtclientcourt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtclientveichleinfo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtclientfileno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtclientemail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtclientphone.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtclientic.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtclientname.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtclientid.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtclientfileopendate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtclientfileopendate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtclientaccidentdate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtclientaccidentdate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtclientclosedate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtclientclosedate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtagent.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtclientinsuranceno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimpleLabelItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimpleSeparator1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimpleSeparator4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimpleSeparator10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimpleSeparator11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimpleSeparator12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimpleSeparator13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimpleSeparator14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimpleSeparator5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimpleSeparator15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimpleSeparator6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimpleSeparator7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimpleSeparator8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimpleSeparator16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimpleSeparator17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimpleSeparator19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimpleSeparator3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimpleSeparator20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimpleSeparator21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimpleSeparator22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimpleSeparator23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimpleSeparator24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimpleSeparator42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimpleSeparator2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimpleSeparator9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem38, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.LayoutControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl3.SuspendLayout()
        CType(Me.txtledgerId.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtcurrentbalance.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtopeningbalance.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtopenDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtledgername.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtaccountID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimpleSeparator25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimpleSeparator26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimpleSeparator27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimpleSeparator28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimpleSeparator29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimpleSeparator30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimpleSeparator31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimpleSeparator32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimpleSeparator33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimpleSeparator34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem39, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage3.SuspendLayout()
        CType(Me.LayoutControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl4.SuspendLayout()
        CType(Me.txtautocode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemButtonEditDownload, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemButtonEditDelete, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtfilename.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnBrowse.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimpleSeparator35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimpleSeparator36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimpleSeparator37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimpleSeparator38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimpleSeparator39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimpleSeparator40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.XtraTabControl1)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(1110, 763)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Location = New System.Drawing.Point(2, 2)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(1106, 759)
        Me.XtraTabControl1.TabIndex = 4
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage3})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.LayoutControl2)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(1100, 731)
        Me.XtraTabPage1.Text = "Client Info"
        '
        'LayoutControl2
        '
        Me.LayoutControl2.Controls.Add(Me.txtdifence2)
        Me.LayoutControl2.Controls.Add(Me.txtdifence1)
        Me.LayoutControl2.Controls.Add(Me.txtclientCode)
        Me.LayoutControl2.Controls.Add(Me.FlowLayoutPanel1)
        Me.LayoutControl2.Controls.Add(Me.chkclientactive)
        Me.LayoutControl2.Controls.Add(Me.txtclientotherinfo)
        Me.LayoutControl2.Controls.Add(Me.txtclientcourt)
        Me.LayoutControl2.Controls.Add(Me.txtclientveichleinfo)
        Me.LayoutControl2.Controls.Add(Me.txtclientfileno)
        Me.LayoutControl2.Controls.Add(Me.txtaddress)
        Me.LayoutControl2.Controls.Add(Me.txtclientemail)
        Me.LayoutControl2.Controls.Add(Me.txtclientphone)
        Me.LayoutControl2.Controls.Add(Me.txtclientic)
        Me.LayoutControl2.Controls.Add(Me.txtclientname)
        Me.LayoutControl2.Controls.Add(Me.txtclientid)
        Me.LayoutControl2.Controls.Add(Me.GridControl1)
        Me.LayoutControl2.Controls.Add(Me.txtclientfileopendate)
        Me.LayoutControl2.Controls.Add(Me.txtclientaccidentdate)
        Me.LayoutControl2.Controls.Add(Me.txtclientclosedate)
        Me.LayoutControl2.Controls.Add(Me.txtagent)
        Me.LayoutControl2.Controls.Add(Me.txtclientinsuranceno)
        Me.LayoutControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl2.Name = "LayoutControl2"
        Me.LayoutControl2.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(820, 538, 250, 350)
        Me.LayoutControl2.Root = Me.LayoutControlGroup2
        Me.LayoutControl2.Size = New System.Drawing.Size(1100, 731)
        Me.LayoutControl2.TabIndex = 0
        Me.LayoutControl2.Text = "LayoutControl2"
        '
        'txtdifence2
        '
        Me.txtdifence2.Location = New System.Drawing.Point(721, 165)
        Me.txtdifence2.Name = "txtdifence2"
        Me.txtdifence2.Size = New System.Drawing.Size(363, 20)
        Me.txtdifence2.StyleController = Me.LayoutControl2
        Me.txtdifence2.TabIndex = 24
        '
        'txtdifence1
        '
        Me.txtdifence1.Location = New System.Drawing.Point(721, 139)
        Me.txtdifence1.Name = "txtdifence1"
        Me.txtdifence1.Size = New System.Drawing.Size(363, 20)
        Me.txtdifence1.StyleController = Me.LayoutControl2
        Me.txtdifence1.TabIndex = 23
        '
        'txtclientCode
        '
        Me.txtclientCode.Location = New System.Drawing.Point(331, 33)
        Me.txtclientCode.Name = "txtclientCode"
        Me.txtclientCode.Properties.ReadOnly = True
        Me.txtclientCode.Size = New System.Drawing.Size(105, 20)
        Me.txtclientCode.StyleController = Me.LayoutControl2
        Me.txtclientCode.TabIndex = 22
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Controls.Add(Me.btnNew)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnSave)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnPrint)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnClose)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnagentlist)
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(14, 217)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(1072, 44)
        Me.FlowLayoutPanel1.TabIndex = 21
        '
        'btnNew
        '
        Me.btnNew.Image = CType(resources.GetObject("btnNew.Image"), System.Drawing.Image)
        Me.btnNew.Location = New System.Drawing.Point(3, 3)
        Me.btnNew.Name = "btnNew"
        Me.btnNew.Size = New System.Drawing.Size(116, 40)
        Me.btnNew.TabIndex = 1
        Me.btnNew.Text = "New"
        '
        'btnSave
        '
        Me.btnSave.Image = CType(resources.GetObject("btnSave.Image"), System.Drawing.Image)
        Me.btnSave.Location = New System.Drawing.Point(125, 3)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(116, 40)
        Me.btnSave.TabIndex = 2
        Me.btnSave.Text = "Save"
        '
        'btnPrint
        '
        Me.btnPrint.Image = CType(resources.GetObject("btnPrint.Image"), System.Drawing.Image)
        Me.btnPrint.Location = New System.Drawing.Point(247, 3)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(116, 40)
        Me.btnPrint.TabIndex = 3
        Me.btnPrint.Text = "Print"
        '
        'btnClose
        '
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(369, 3)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(116, 40)
        Me.btnClose.TabIndex = 0
        Me.btnClose.Text = "Close"
        '
        'chkclientactive
        '
        Me.chkclientactive.Location = New System.Drawing.Point(442, 33)
        Me.chkclientactive.Name = "chkclientactive"
        Me.chkclientactive.Properties.Caption = "Client Active"
        Me.chkclientactive.Size = New System.Drawing.Size(642, 19)
        Me.chkclientactive.StyleController = Me.LayoutControl2
        Me.chkclientactive.TabIndex = 20
        '
        'txtclientotherinfo
        '
        Me.txtclientotherinfo.Location = New System.Drawing.Point(423, 139)
        Me.txtclientotherinfo.Name = "txtclientotherinfo"
        Me.txtclientotherinfo.Size = New System.Drawing.Size(197, 46)
        Me.txtclientotherinfo.TabIndex = 19
        Me.txtclientotherinfo.Text = ""
        '
        'txtclientcourt
        '
        Me.txtclientcourt.Location = New System.Drawing.Point(665, 111)
        Me.txtclientcourt.Name = "txtclientcourt"
        Me.txtclientcourt.Size = New System.Drawing.Size(174, 20)
        Me.txtclientcourt.StyleController = Me.LayoutControl2
        Me.txtclientcourt.TabIndex = 18
        '
        'txtclientveichleinfo
        '
        Me.txtclientveichleinfo.Location = New System.Drawing.Point(945, 111)
        Me.txtclientveichleinfo.Name = "txtclientveichleinfo"
        Me.txtclientveichleinfo.Size = New System.Drawing.Size(139, 20)
        Me.txtclientveichleinfo.StyleController = Me.LayoutControl2
        Me.txtclientveichleinfo.TabIndex = 17
        '
        'txtclientfileno
        '
        Me.txtclientfileno.Location = New System.Drawing.Point(670, 59)
        Me.txtclientfileno.Name = "txtclientfileno"
        Me.txtclientfileno.Size = New System.Drawing.Size(168, 20)
        Me.txtclientfileno.StyleController = Me.LayoutControl2
        Me.txtclientfileno.TabIndex = 13
        '
        'txtaddress
        '
        Me.txtaddress.Location = New System.Drawing.Point(116, 139)
        Me.txtaddress.Name = "txtaddress"
        Me.txtaddress.Size = New System.Drawing.Size(199, 46)
        Me.txtaddress.TabIndex = 11
        Me.txtaddress.Text = ""
        '
        'txtclientemail
        '
        Me.txtclientemail.Location = New System.Drawing.Point(422, 113)
        Me.txtclientemail.Name = "txtclientemail"
        Me.txtclientemail.Size = New System.Drawing.Size(198, 20)
        Me.txtclientemail.StyleController = Me.LayoutControl2
        Me.txtclientemail.TabIndex = 10
        '
        'txtclientphone
        '
        Me.txtclientphone.Location = New System.Drawing.Point(116, 113)
        Me.txtclientphone.Name = "txtclientphone"
        Me.txtclientphone.Size = New System.Drawing.Size(198, 20)
        Me.txtclientphone.StyleController = Me.LayoutControl2
        Me.txtclientphone.TabIndex = 8
        '
        'txtclientic
        '
        Me.txtclientic.Location = New System.Drawing.Point(116, 85)
        Me.txtclientic.Name = "txtclientic"
        Me.txtclientic.Size = New System.Drawing.Size(504, 20)
        Me.txtclientic.StyleController = Me.LayoutControl2
        Me.txtclientic.TabIndex = 7
        '
        'txtclientname
        '
        Me.txtclientname.Location = New System.Drawing.Point(116, 59)
        Me.txtclientname.Name = "txtclientname"
        Me.txtclientname.Size = New System.Drawing.Size(504, 20)
        Me.txtclientname.StyleController = Me.LayoutControl2
        Me.txtclientname.TabIndex = 6
        '
        'txtclientid
        '
        Me.txtclientid.Location = New System.Drawing.Point(116, 33)
        Me.txtclientid.Name = "txtclientid"
        Me.txtclientid.Properties.ReadOnly = True
        Me.txtclientid.Size = New System.Drawing.Size(107, 20)
        Me.txtclientid.StyleController = Me.LayoutControl2
        Me.txtclientid.TabIndex = 5
        '
        'GridControl1
        '
        Me.GridControl1.Location = New System.Drawing.Point(14, 265)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(1072, 452)
        Me.GridControl1.TabIndex = 4
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsBehavior.ReadOnly = True
        Me.GridView1.OptionsView.ShowAutoFilterRow = True
        '
        'txtclientfileopendate
        '
        Me.txtclientfileopendate.EditValue = Nothing
        Me.txtclientfileopendate.Location = New System.Drawing.Point(925, 59)
        Me.txtclientfileopendate.Name = "txtclientfileopendate"
        Me.txtclientfileopendate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtclientfileopendate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtclientfileopendate.Properties.CalendarTimeProperties.CloseUpKey = New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.F4)
        Me.txtclientfileopendate.Properties.CalendarTimeProperties.PopupBorderStyle = DevExpress.XtraEditors.Controls.PopupBorderStyles.Default
        Me.txtclientfileopendate.Properties.Mask.EditMask = ""
        Me.txtclientfileopendate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.txtclientfileopendate.Size = New System.Drawing.Size(159, 20)
        Me.txtclientfileopendate.StyleController = Me.LayoutControl2
        Me.txtclientfileopendate.TabIndex = 14
        '
        'txtclientaccidentdate
        '
        Me.txtclientaccidentdate.EditValue = Nothing
        Me.txtclientaccidentdate.Location = New System.Drawing.Point(705, 85)
        Me.txtclientaccidentdate.Name = "txtclientaccidentdate"
        Me.txtclientaccidentdate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtclientaccidentdate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtclientaccidentdate.Properties.CalendarTimeProperties.CloseUpKey = New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.F4)
        Me.txtclientaccidentdate.Properties.CalendarTimeProperties.PopupBorderStyle = DevExpress.XtraEditors.Controls.PopupBorderStyles.Default
        Me.txtclientaccidentdate.Properties.Mask.EditMask = ""
        Me.txtclientaccidentdate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.txtclientaccidentdate.Size = New System.Drawing.Size(133, 20)
        Me.txtclientaccidentdate.StyleController = Me.LayoutControl2
        Me.txtclientaccidentdate.TabIndex = 16
        '
        'txtclientclosedate
        '
        Me.txtclientclosedate.EditValue = Nothing
        Me.txtclientclosedate.Location = New System.Drawing.Point(925, 85)
        Me.txtclientclosedate.Name = "txtclientclosedate"
        Me.txtclientclosedate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtclientclosedate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtclientclosedate.Properties.CalendarTimeProperties.CloseUpKey = New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.F4)
        Me.txtclientclosedate.Properties.CalendarTimeProperties.PopupBorderStyle = DevExpress.XtraEditors.Controls.PopupBorderStyles.Default
        Me.txtclientclosedate.Properties.Mask.EditMask = ""
        Me.txtclientclosedate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.txtclientclosedate.Size = New System.Drawing.Size(159, 20)
        Me.txtclientclosedate.StyleController = Me.LayoutControl2
        Me.txtclientclosedate.TabIndex = 15
        '
        'txtagent
        '
        Me.txtagent.Location = New System.Drawing.Point(360, 191)
        Me.txtagent.Name = "txtagent"
        Me.txtagent.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtagent.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Id", "Id"), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("MenuName", "Name")})
        Me.txtagent.Properties.DisplayMember = "MenuName"
        Me.txtagent.Properties.NullText = ""
        Me.txtagent.Properties.ValueMember = "Id"
        Me.txtagent.Size = New System.Drawing.Size(260, 20)
        Me.txtagent.StyleController = Me.LayoutControl2
        Me.txtagent.TabIndex = 25
        '
        'txtclientinsuranceno
        '
        Me.txtclientinsuranceno.Location = New System.Drawing.Point(731, 191)
        Me.txtclientinsuranceno.Name = "txtclientinsuranceno"
        Me.txtclientinsuranceno.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtclientinsuranceno.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Id", "Id"), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("MenuName", 80, "Name")})
        Me.txtclientinsuranceno.Properties.DisplayMember = "MenuName"
        Me.txtclientinsuranceno.Properties.NullText = ""
        Me.txtclientinsuranceno.Properties.ValueMember = "Id"
        Me.txtclientinsuranceno.Size = New System.Drawing.Size(353, 20)
        Me.txtclientinsuranceno.StyleController = Me.LayoutControl2
        Me.txtclientinsuranceno.TabIndex = 12
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.CustomizationFormText = "Root"
        Me.LayoutControlGroup2.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup2.GroupBordersVisible = False
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem2, Me.LayoutControlItem3, Me.LayoutControlItem4, Me.LayoutControlItem5, Me.SimpleLabelItem1, Me.LayoutControlItem18, Me.SimpleSeparator1, Me.SimpleSeparator4, Me.SimpleSeparator10, Me.SimpleSeparator11, Me.SimpleSeparator12, Me.SimpleSeparator13, Me.SimpleSeparator14, Me.LayoutControlItem6, Me.SimpleSeparator5, Me.SimpleSeparator15, Me.LayoutControlItem19, Me.LayoutControlItem29, Me.LayoutControlItem13, Me.LayoutControlItem16, Me.LayoutControlItem7, Me.LayoutControlItem11, Me.LayoutControlItem12, Me.LayoutControlItem8, Me.LayoutControlItem14, Me.LayoutControlItem10, Me.LayoutControlItem15, Me.LayoutControlItem9, Me.EmptySpaceItem4, Me.LayoutControlItem37, Me.LayoutControlItem17, Me.SimpleSeparator6, Me.SimpleSeparator7, Me.SimpleSeparator8, Me.SimpleSeparator16, Me.SimpleSeparator17, Me.SimpleSeparator19, Me.SimpleSeparator3, Me.SimpleSeparator20, Me.SimpleSeparator21, Me.SimpleSeparator22, Me.SimpleSeparator23, Me.SimpleSeparator24, Me.SimpleSeparator42, Me.SimpleSeparator2, Me.SimpleSeparator9, Me.LayoutControlItem38})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup2.Name = "Root"
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(1100, 731)
        Me.LayoutControlGroup2.Text = "Root"
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.GridControl1
        Me.LayoutControlItem2.CustomizationFormText = "LayoutControlItem2"
        Me.LayoutControlItem2.Location = New System.Drawing.Point(2, 253)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(1076, 456)
        Me.LayoutControlItem2.Text = "LayoutControlItem2"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextToControlDistance = 0
        Me.LayoutControlItem2.TextVisible = False
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem3.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem3.Control = Me.txtclientid
        Me.LayoutControlItem3.CustomizationFormText = "Auto Id :"
        Me.LayoutControlItem3.Location = New System.Drawing.Point(2, 21)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(213, 24)
        Me.LayoutControlItem3.Text = "Auto Id :"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(99, 13)
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem4.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem4.Control = Me.txtclientname
        Me.LayoutControlItem4.CustomizationFormText = "Client Name :"
        Me.LayoutControlItem4.Location = New System.Drawing.Point(2, 47)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(610, 26)
        Me.LayoutControlItem4.Text = "Client Name :"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(99, 13)
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem5.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem5.Control = Me.txtclientic
        Me.LayoutControlItem5.CustomizationFormText = "IC/Passport :"
        Me.LayoutControlItem5.Location = New System.Drawing.Point(2, 73)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(610, 24)
        Me.LayoutControlItem5.Text = "IC/Passport :"
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(99, 13)
        '
        'SimpleLabelItem1
        '
        Me.SimpleLabelItem1.AllowHotTrack = False
        Me.SimpleLabelItem1.CustomizationFormText = "Client Details :"
        Me.SimpleLabelItem1.Location = New System.Drawing.Point(2, 2)
        Me.SimpleLabelItem1.Name = "SimpleLabelItem1"
        Me.SimpleLabelItem1.Size = New System.Drawing.Size(1074, 17)
        Me.SimpleLabelItem1.Text = "Client Details :"
        Me.SimpleLabelItem1.TextSize = New System.Drawing.Size(99, 13)
        '
        'LayoutControlItem18
        '
        Me.LayoutControlItem18.Control = Me.chkclientactive
        Me.LayoutControlItem18.CustomizationFormText = "LayoutControlItem18"
        Me.LayoutControlItem18.Location = New System.Drawing.Point(430, 21)
        Me.LayoutControlItem18.Name = "LayoutControlItem18"
        Me.LayoutControlItem18.Size = New System.Drawing.Size(646, 24)
        Me.LayoutControlItem18.Text = "LayoutControlItem18"
        Me.LayoutControlItem18.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem18.TextToControlDistance = 0
        Me.LayoutControlItem18.TextVisible = False
        '
        'SimpleSeparator1
        '
        Me.SimpleSeparator1.AllowHotTrack = False
        Me.SimpleSeparator1.CustomizationFormText = "SimpleSeparator1"
        Me.SimpleSeparator1.Location = New System.Drawing.Point(2, 45)
        Me.SimpleSeparator1.Name = "SimpleSeparator1"
        Me.SimpleSeparator1.Size = New System.Drawing.Size(1074, 2)
        Me.SimpleSeparator1.Text = "SimpleSeparator1"
        '
        'SimpleSeparator4
        '
        Me.SimpleSeparator4.AllowHotTrack = False
        Me.SimpleSeparator4.CustomizationFormText = "SimpleSeparator4"
        Me.SimpleSeparator4.Location = New System.Drawing.Point(2, 203)
        Me.SimpleSeparator4.Name = "SimpleSeparator4"
        Me.SimpleSeparator4.Size = New System.Drawing.Size(1074, 2)
        Me.SimpleSeparator4.Text = "SimpleSeparator4"
        '
        'SimpleSeparator10
        '
        Me.SimpleSeparator10.AllowHotTrack = False
        Me.SimpleSeparator10.CustomizationFormText = "SimpleSeparator10"
        Me.SimpleSeparator10.Location = New System.Drawing.Point(2, 0)
        Me.SimpleSeparator10.Name = "SimpleSeparator10"
        Me.SimpleSeparator10.Size = New System.Drawing.Size(1076, 2)
        Me.SimpleSeparator10.Text = "SimpleSeparator10"
        '
        'SimpleSeparator11
        '
        Me.SimpleSeparator11.AllowHotTrack = False
        Me.SimpleSeparator11.CustomizationFormText = "SimpleSeparator11"
        Me.SimpleSeparator11.Location = New System.Drawing.Point(1076, 2)
        Me.SimpleSeparator11.Name = "SimpleSeparator11"
        Me.SimpleSeparator11.Size = New System.Drawing.Size(2, 203)
        Me.SimpleSeparator11.Text = "SimpleSeparator11"
        '
        'SimpleSeparator12
        '
        Me.SimpleSeparator12.AllowHotTrack = False
        Me.SimpleSeparator12.CustomizationFormText = "SimpleSeparator12"
        Me.SimpleSeparator12.Location = New System.Drawing.Point(1078, 0)
        Me.SimpleSeparator12.Name = "SimpleSeparator12"
        Me.SimpleSeparator12.Size = New System.Drawing.Size(2, 709)
        Me.SimpleSeparator12.Text = "SimpleSeparator12"
        '
        'SimpleSeparator13
        '
        Me.SimpleSeparator13.AllowHotTrack = False
        Me.SimpleSeparator13.CustomizationFormText = "SimpleSeparator13"
        Me.SimpleSeparator13.Location = New System.Drawing.Point(0, 0)
        Me.SimpleSeparator13.Name = "SimpleSeparator13"
        Me.SimpleSeparator13.Size = New System.Drawing.Size(2, 709)
        Me.SimpleSeparator13.Text = "SimpleSeparator13"
        '
        'SimpleSeparator14
        '
        Me.SimpleSeparator14.AllowHotTrack = False
        Me.SimpleSeparator14.CustomizationFormText = "SimpleSeparator14"
        Me.SimpleSeparator14.Location = New System.Drawing.Point(0, 709)
        Me.SimpleSeparator14.Name = "SimpleSeparator14"
        Me.SimpleSeparator14.Size = New System.Drawing.Size(1080, 2)
        Me.SimpleSeparator14.Text = "SimpleSeparator14"
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem6.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem6.Control = Me.txtclientphone
        Me.LayoutControlItem6.CustomizationFormText = "Phone Number :"
        Me.LayoutControlItem6.Location = New System.Drawing.Point(2, 101)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(304, 24)
        Me.LayoutControlItem6.Text = "Phone Number :"
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(99, 13)
        '
        'SimpleSeparator5
        '
        Me.SimpleSeparator5.AllowHotTrack = False
        Me.SimpleSeparator5.CustomizationFormText = "SimpleSeparator5"
        Me.SimpleSeparator5.Location = New System.Drawing.Point(2, 99)
        Me.SimpleSeparator5.Name = "SimpleSeparator5"
        Me.SimpleSeparator5.Size = New System.Drawing.Size(610, 2)
        Me.SimpleSeparator5.Text = "SimpleSeparator5"
        '
        'SimpleSeparator15
        '
        Me.SimpleSeparator15.AllowHotTrack = False
        Me.SimpleSeparator15.CustomizationFormText = "SimpleSeparator15"
        Me.SimpleSeparator15.Location = New System.Drawing.Point(2, 19)
        Me.SimpleSeparator15.Name = "SimpleSeparator15"
        Me.SimpleSeparator15.Size = New System.Drawing.Size(1074, 2)
        Me.SimpleSeparator15.Text = "SimpleSeparator15"
        '
        'LayoutControlItem19
        '
        Me.LayoutControlItem19.Control = Me.FlowLayoutPanel1
        Me.LayoutControlItem19.CustomizationFormText = "LayoutControlItem19"
        Me.LayoutControlItem19.Location = New System.Drawing.Point(2, 205)
        Me.LayoutControlItem19.Name = "LayoutControlItem19"
        Me.LayoutControlItem19.Size = New System.Drawing.Size(1076, 48)
        Me.LayoutControlItem19.Text = "LayoutControlItem19"
        Me.LayoutControlItem19.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem19.TextToControlDistance = 0
        Me.LayoutControlItem19.TextVisible = False
        '
        'LayoutControlItem29
        '
        Me.LayoutControlItem29.Control = Me.txtclientCode
        Me.LayoutControlItem29.CustomizationFormText = "Client Code :"
        Me.LayoutControlItem29.Location = New System.Drawing.Point(217, 21)
        Me.LayoutControlItem29.Name = "LayoutControlItem29"
        Me.LayoutControlItem29.Size = New System.Drawing.Size(211, 24)
        Me.LayoutControlItem29.Text = "Refrence No:"
        Me.LayoutControlItem29.TextSize = New System.Drawing.Size(99, 13)
        '
        'LayoutControlItem13
        '
        Me.LayoutControlItem13.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem13.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem13.Control = Me.txtclientclosedate
        Me.LayoutControlItem13.CustomizationFormText = "File Close Date :"
        Me.LayoutControlItem13.Location = New System.Drawing.Point(830, 73)
        Me.LayoutControlItem13.Name = "LayoutControlItem13"
        Me.LayoutControlItem13.Size = New System.Drawing.Size(246, 24)
        Me.LayoutControlItem13.Text = "File Close Date :"
        Me.LayoutControlItem13.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem13.TextLocation = DevExpress.Utils.Locations.Left
        Me.LayoutControlItem13.TextSize = New System.Drawing.Size(78, 13)
        Me.LayoutControlItem13.TextToControlDistance = 5
        '
        'LayoutControlItem16
        '
        Me.LayoutControlItem16.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem16.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem16.Control = Me.txtclientcourt
        Me.LayoutControlItem16.CustomizationFormText = "Court :"
        Me.LayoutControlItem16.Location = New System.Drawing.Point(614, 99)
        Me.LayoutControlItem16.Name = "LayoutControlItem16"
        Me.LayoutControlItem16.Size = New System.Drawing.Size(217, 26)
        Me.LayoutControlItem16.Text = "Court :"
        Me.LayoutControlItem16.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem16.TextLocation = DevExpress.Utils.Locations.Left
        Me.LayoutControlItem16.TextSize = New System.Drawing.Size(34, 13)
        Me.LayoutControlItem16.TextToControlDistance = 5
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.txtdifence1
        Me.LayoutControlItem7.CustomizationFormText = "Difence Lawyer 1 :"
        Me.LayoutControlItem7.Location = New System.Drawing.Point(614, 127)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(462, 24)
        Me.LayoutControlItem7.Text = "Difence Lawyer 1 :"
        Me.LayoutControlItem7.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(90, 13)
        Me.LayoutControlItem7.TextToControlDistance = 5
        '
        'LayoutControlItem11
        '
        Me.LayoutControlItem11.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem11.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem11.Control = Me.txtclientfileno
        Me.LayoutControlItem11.CustomizationFormText = "File No :"
        Me.LayoutControlItem11.Location = New System.Drawing.Point(614, 47)
        Me.LayoutControlItem11.Name = "LayoutControlItem11"
        Me.LayoutControlItem11.Size = New System.Drawing.Size(216, 24)
        Me.LayoutControlItem11.Text = "File No :"
        Me.LayoutControlItem11.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem11.TextLocation = DevExpress.Utils.Locations.Left
        Me.LayoutControlItem11.TextSize = New System.Drawing.Size(39, 13)
        Me.LayoutControlItem11.TextToControlDistance = 5
        '
        'LayoutControlItem12
        '
        Me.LayoutControlItem12.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem12.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem12.Control = Me.txtclientfileopendate
        Me.LayoutControlItem12.CustomizationFormText = "File Open Date :"
        Me.LayoutControlItem12.Location = New System.Drawing.Point(830, 47)
        Me.LayoutControlItem12.Name = "LayoutControlItem12"
        Me.LayoutControlItem12.Size = New System.Drawing.Size(246, 24)
        Me.LayoutControlItem12.Text = "File Open Date :"
        Me.LayoutControlItem12.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem12.TextLocation = DevExpress.Utils.Locations.Left
        Me.LayoutControlItem12.TextSize = New System.Drawing.Size(78, 13)
        Me.LayoutControlItem12.TextToControlDistance = 5
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem8.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem8.Control = Me.txtclientemail
        Me.LayoutControlItem8.CustomizationFormText = "Email Id :"
        Me.LayoutControlItem8.Location = New System.Drawing.Point(308, 101)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(304, 24)
        Me.LayoutControlItem8.Text = "Email Id :"
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(99, 13)
        '
        'LayoutControlItem14
        '
        Me.LayoutControlItem14.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem14.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem14.Control = Me.txtclientaccidentdate
        Me.LayoutControlItem14.CustomizationFormText = "Accident Date :"
        Me.LayoutControlItem14.Location = New System.Drawing.Point(614, 73)
        Me.LayoutControlItem14.Name = "LayoutControlItem14"
        Me.LayoutControlItem14.Size = New System.Drawing.Size(216, 24)
        Me.LayoutControlItem14.Text = "Accident Date :"
        Me.LayoutControlItem14.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem14.TextLocation = DevExpress.Utils.Locations.Left
        Me.LayoutControlItem14.TextSize = New System.Drawing.Size(74, 13)
        Me.LayoutControlItem14.TextToControlDistance = 5
        '
        'LayoutControlItem10
        '
        Me.LayoutControlItem10.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem10.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem10.Control = Me.txtclientinsuranceno
        Me.LayoutControlItem10.CustomizationFormText = "Insurance No :"
        Me.LayoutControlItem10.Location = New System.Drawing.Point(614, 179)
        Me.LayoutControlItem10.Name = "LayoutControlItem10"
        Me.LayoutControlItem10.Size = New System.Drawing.Size(462, 24)
        Me.LayoutControlItem10.Text = "Insurance Comapny:"
        Me.LayoutControlItem10.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem10.TextLocation = DevExpress.Utils.Locations.Left
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(100, 13)
        Me.LayoutControlItem10.TextToControlDistance = 5
        '
        'LayoutControlItem15
        '
        Me.LayoutControlItem15.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem15.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem15.Control = Me.txtclientveichleinfo
        Me.LayoutControlItem15.CustomizationFormText = "Veichle Information :"
        Me.LayoutControlItem15.Location = New System.Drawing.Point(831, 99)
        Me.LayoutControlItem15.Name = "LayoutControlItem15"
        Me.LayoutControlItem15.Size = New System.Drawing.Size(245, 26)
        Me.LayoutControlItem15.Text = "Veichle Information :"
        Me.LayoutControlItem15.TextSize = New System.Drawing.Size(99, 13)
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem9.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem9.Control = Me.txtaddress
        Me.LayoutControlItem9.CustomizationFormText = "Address :"
        Me.LayoutControlItem9.Location = New System.Drawing.Point(2, 127)
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.Size = New System.Drawing.Size(305, 50)
        Me.LayoutControlItem9.Text = "Address :"
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(99, 13)
        '
        'EmptySpaceItem4
        '
        Me.EmptySpaceItem4.AllowHotTrack = False
        Me.EmptySpaceItem4.CustomizationFormText = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Location = New System.Drawing.Point(2, 179)
        Me.EmptySpaceItem4.Name = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Size = New System.Drawing.Size(305, 24)
        Me.EmptySpaceItem4.Text = "EmptySpaceItem4"
        Me.EmptySpaceItem4.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem37
        '
        Me.LayoutControlItem37.Control = Me.txtdifence2
        Me.LayoutControlItem37.CustomizationFormText = "Difence Lawyer 2 :"
        Me.LayoutControlItem37.Location = New System.Drawing.Point(614, 153)
        Me.LayoutControlItem37.Name = "LayoutControlItem37"
        Me.LayoutControlItem37.Size = New System.Drawing.Size(462, 24)
        Me.LayoutControlItem37.Text = "Difence Lawyer 2 :"
        Me.LayoutControlItem37.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem37.TextSize = New System.Drawing.Size(90, 13)
        Me.LayoutControlItem37.TextToControlDistance = 5
        '
        'LayoutControlItem17
        '
        Me.LayoutControlItem17.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem17.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem17.Control = Me.txtclientotherinfo
        Me.LayoutControlItem17.CustomizationFormText = "Other Information :"
        Me.LayoutControlItem17.Location = New System.Drawing.Point(309, 127)
        Me.LayoutControlItem17.Name = "LayoutControlItem17"
        Me.LayoutControlItem17.Size = New System.Drawing.Size(303, 50)
        Me.LayoutControlItem17.Text = "Other Information :"
        Me.LayoutControlItem17.TextLocation = DevExpress.Utils.Locations.Left
        Me.LayoutControlItem17.TextSize = New System.Drawing.Size(99, 13)
        '
        'SimpleSeparator6
        '
        Me.SimpleSeparator6.AllowHotTrack = False
        Me.SimpleSeparator6.CustomizationFormText = "SimpleSeparator6"
        Me.SimpleSeparator6.Location = New System.Drawing.Point(612, 73)
        Me.SimpleSeparator6.Name = "SimpleSeparator6"
        Me.SimpleSeparator6.Size = New System.Drawing.Size(2, 52)
        Me.SimpleSeparator6.Text = "SimpleSeparator6"
        '
        'SimpleSeparator7
        '
        Me.SimpleSeparator7.AllowHotTrack = False
        Me.SimpleSeparator7.CustomizationFormText = "SimpleSeparator7"
        Me.SimpleSeparator7.Location = New System.Drawing.Point(612, 127)
        Me.SimpleSeparator7.Name = "SimpleSeparator7"
        Me.SimpleSeparator7.Size = New System.Drawing.Size(2, 76)
        Me.SimpleSeparator7.Text = "SimpleSeparator7"
        '
        'SimpleSeparator8
        '
        Me.SimpleSeparator8.AllowHotTrack = False
        Me.SimpleSeparator8.CustomizationFormText = "SimpleSeparator8"
        Me.SimpleSeparator8.Location = New System.Drawing.Point(612, 47)
        Me.SimpleSeparator8.Name = "SimpleSeparator8"
        Me.SimpleSeparator8.Size = New System.Drawing.Size(2, 24)
        Me.SimpleSeparator8.Text = "SimpleSeparator8"
        '
        'SimpleSeparator16
        '
        Me.SimpleSeparator16.AllowHotTrack = False
        Me.SimpleSeparator16.CustomizationFormText = "SimpleSeparator16"
        Me.SimpleSeparator16.Location = New System.Drawing.Point(2, 177)
        Me.SimpleSeparator16.Name = "SimpleSeparator16"
        Me.SimpleSeparator16.Size = New System.Drawing.Size(610, 2)
        Me.SimpleSeparator16.Text = "SimpleSeparator16"
        '
        'SimpleSeparator17
        '
        Me.SimpleSeparator17.AllowHotTrack = False
        Me.SimpleSeparator17.CustomizationFormText = "SimpleSeparator17"
        Me.SimpleSeparator17.Location = New System.Drawing.Point(614, 177)
        Me.SimpleSeparator17.Name = "SimpleSeparator17"
        Me.SimpleSeparator17.Size = New System.Drawing.Size(462, 2)
        Me.SimpleSeparator17.Text = "SimpleSeparator17"
        '
        'SimpleSeparator19
        '
        Me.SimpleSeparator19.AllowHotTrack = False
        Me.SimpleSeparator19.CustomizationFormText = "SimpleSeparator19"
        Me.SimpleSeparator19.Location = New System.Drawing.Point(614, 151)
        Me.SimpleSeparator19.Name = "SimpleSeparator19"
        Me.SimpleSeparator19.Size = New System.Drawing.Size(462, 2)
        Me.SimpleSeparator19.Text = "SimpleSeparator19"
        '
        'SimpleSeparator3
        '
        Me.SimpleSeparator3.AllowHotTrack = False
        Me.SimpleSeparator3.CustomizationFormText = "SimpleSeparator3"
        Me.SimpleSeparator3.Location = New System.Drawing.Point(612, 125)
        Me.SimpleSeparator3.Name = "SimpleSeparator3"
        Me.SimpleSeparator3.Size = New System.Drawing.Size(464, 2)
        Me.SimpleSeparator3.Text = "SimpleSeparator3"
        '
        'SimpleSeparator20
        '
        Me.SimpleSeparator20.AllowHotTrack = False
        Me.SimpleSeparator20.CustomizationFormText = "SimpleSeparator20"
        Me.SimpleSeparator20.Location = New System.Drawing.Point(2, 125)
        Me.SimpleSeparator20.Name = "SimpleSeparator20"
        Me.SimpleSeparator20.Size = New System.Drawing.Size(610, 2)
        Me.SimpleSeparator20.Text = "SimpleSeparator20"
        '
        'SimpleSeparator21
        '
        Me.SimpleSeparator21.AllowHotTrack = False
        Me.SimpleSeparator21.CustomizationFormText = "SimpleSeparator21"
        Me.SimpleSeparator21.Location = New System.Drawing.Point(307, 127)
        Me.SimpleSeparator21.Name = "SimpleSeparator21"
        Me.SimpleSeparator21.Size = New System.Drawing.Size(2, 50)
        Me.SimpleSeparator21.Text = "SimpleSeparator21"
        '
        'SimpleSeparator22
        '
        Me.SimpleSeparator22.AllowHotTrack = False
        Me.SimpleSeparator22.CustomizationFormText = "SimpleSeparator22"
        Me.SimpleSeparator22.Location = New System.Drawing.Point(306, 101)
        Me.SimpleSeparator22.Name = "SimpleSeparator22"
        Me.SimpleSeparator22.Size = New System.Drawing.Size(2, 24)
        Me.SimpleSeparator22.Text = "SimpleSeparator22"
        '
        'SimpleSeparator23
        '
        Me.SimpleSeparator23.AllowHotTrack = False
        Me.SimpleSeparator23.CustomizationFormText = "SimpleSeparator23"
        Me.SimpleSeparator23.Location = New System.Drawing.Point(215, 21)
        Me.SimpleSeparator23.Name = "SimpleSeparator23"
        Me.SimpleSeparator23.Size = New System.Drawing.Size(2, 24)
        Me.SimpleSeparator23.Text = "SimpleSeparator23"
        '
        'SimpleSeparator24
        '
        Me.SimpleSeparator24.AllowHotTrack = False
        Me.SimpleSeparator24.CustomizationFormText = "SimpleSeparator24"
        Me.SimpleSeparator24.Location = New System.Drawing.Point(428, 21)
        Me.SimpleSeparator24.Name = "SimpleSeparator24"
        Me.SimpleSeparator24.Size = New System.Drawing.Size(2, 24)
        Me.SimpleSeparator24.Text = "SimpleSeparator24"
        '
        'SimpleSeparator42
        '
        Me.SimpleSeparator42.AllowHotTrack = False
        Me.SimpleSeparator42.CustomizationFormText = "SimpleSeparator42"
        Me.SimpleSeparator42.Location = New System.Drawing.Point(612, 71)
        Me.SimpleSeparator42.Name = "SimpleSeparator42"
        Me.SimpleSeparator42.Size = New System.Drawing.Size(464, 2)
        Me.SimpleSeparator42.Text = "SimpleSeparator42"
        '
        'SimpleSeparator2
        '
        Me.SimpleSeparator2.AllowHotTrack = False
        Me.SimpleSeparator2.CustomizationFormText = "SimpleSeparator2"
        Me.SimpleSeparator2.Location = New System.Drawing.Point(614, 97)
        Me.SimpleSeparator2.Name = "SimpleSeparator2"
        Me.SimpleSeparator2.Size = New System.Drawing.Size(462, 2)
        Me.SimpleSeparator2.Text = "SimpleSeparator2"
        '
        'SimpleSeparator9
        '
        Me.SimpleSeparator9.AllowHotTrack = False
        Me.SimpleSeparator9.CustomizationFormText = "SimpleSeparator9"
        Me.SimpleSeparator9.Location = New System.Drawing.Point(2, 97)
        Me.SimpleSeparator9.Name = "SimpleSeparator9"
        Me.SimpleSeparator9.Size = New System.Drawing.Size(610, 2)
        Me.SimpleSeparator9.Text = "SimpleSeparator9"
        '
        'LayoutControlItem38
        '
        Me.LayoutControlItem38.Control = Me.txtagent
        Me.LayoutControlItem38.CustomizationFormText = "Agent :"
        Me.LayoutControlItem38.Location = New System.Drawing.Point(307, 179)
        Me.LayoutControlItem38.Name = "LayoutControlItem38"
        Me.LayoutControlItem38.Size = New System.Drawing.Size(305, 24)
        Me.LayoutControlItem38.Text = "Agent :"
        Me.LayoutControlItem38.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem38.TextSize = New System.Drawing.Size(36, 13)
        Me.LayoutControlItem38.TextToControlDistance = 5
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.LayoutControl3)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(1100, 731)
        Me.XtraTabPage2.Text = "Accounts"
        '
        'LayoutControl3
        '
        Me.LayoutControl3.Controls.Add(Me.txtledgerId)
        Me.LayoutControl3.Controls.Add(Me.btnClear)
        Me.LayoutControl3.Controls.Add(Me.GridControl2)
        Me.LayoutControl3.Controls.Add(Me.btndeposit)
        Me.LayoutControl3.Controls.Add(Me.btngetDtls)
        Me.LayoutControl3.Controls.Add(Me.txtcurrentbalance)
        Me.LayoutControl3.Controls.Add(Me.txtopeningbalance)
        Me.LayoutControl3.Controls.Add(Me.txtopenDate)
        Me.LayoutControl3.Controls.Add(Me.txtledgername)
        Me.LayoutControl3.Controls.Add(Me.txtaccountID)
        Me.LayoutControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl3.Name = "LayoutControl3"
        Me.LayoutControl3.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(820, 527, 250, 350)
        Me.LayoutControl3.Root = Me.LayoutControlGroup3
        Me.LayoutControl3.Size = New System.Drawing.Size(1100, 731)
        Me.LayoutControl3.TabIndex = 0
        Me.LayoutControl3.Text = "LayoutControl3"
        '
        'txtledgerId
        '
        Me.txtledgerId.Location = New System.Drawing.Point(118, 42)
        Me.txtledgerId.Name = "txtledgerId"
        Me.txtledgerId.Properties.ReadOnly = True
        Me.txtledgerId.Size = New System.Drawing.Size(61, 20)
        Me.txtledgerId.StyleController = Me.LayoutControl3
        Me.txtledgerId.TabIndex = 13
        '
        'btnClear
        '
        Me.btnClear.Location = New System.Drawing.Point(462, 14)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(79, 22)
        Me.btnClear.StyleController = Me.LayoutControl3
        Me.btnClear.TabIndex = 12
        Me.btnClear.Text = "Clear"
        '
        'GridControl2
        '
        Me.GridControl2.Location = New System.Drawing.Point(14, 84)
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.Size = New System.Drawing.Size(1072, 633)
        Me.GridControl2.TabIndex = 11
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'GridView2
        '
        Me.GridView2.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.GridView2.Appearance.Row.Options.UseFont = True
        Me.GridView2.Appearance.VertLine.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8, Me.GridColumn11, Me.GridColumn12, Me.GridColumnRefID, Me.GridColumn9})
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.GroupCount = 1
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridView2.OptionsBehavior.AutoExpandAllGroups = True
        Me.GridView2.OptionsBehavior.Editable = False
        Me.GridView2.OptionsBehavior.SummariesIgnoreNullValues = True
        Me.GridView2.OptionsView.RowAutoHeight = True
        Me.GridView2.OptionsView.ShowAutoFilterRow = True
        Me.GridView2.OptionsView.ShowFooter = True
        Me.GridView2.OptionsView.ShowGroupPanel = False
        Me.GridView2.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumnRefID, DevExpress.Data.ColumnSortOrder.Ascending)})
        Me.GridView2.ViewCaption = "Old Journal Entry"
        '
        'GridColumn5
        '
        Me.GridColumn5.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn5.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridColumn5.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn5.Caption = ".."
        Me.GridColumn5.FieldName = "J_ID"
        Me.GridColumn5.ImageAlignment = System.Drawing.StringAlignment.Far
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Width = 30
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "Account Header "
        Me.GridColumn6.FieldName = "HEAD_NAME"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 0
        Me.GridColumn6.Width = 145
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "Description"
        Me.GridColumn7.FieldName = "DESCRIP"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 1
        Me.GridColumn7.Width = 308
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "Entry Date"
        Me.GridColumn8.DisplayFormat.FormatString = "dd-MM-yyyy"
        Me.GridColumn8.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn8.FieldName = "ENTRY_DATE"
        Me.GridColumn8.GroupFormat.FormatString = "dd-MM-yyyy"
        Me.GridColumn8.GroupFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 2
        Me.GridColumn8.Width = 86
        '
        'GridColumn11
        '
        Me.GridColumn11.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn11.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn11.Caption = "Debit"
        Me.GridColumn11.DisplayFormat.FormatString = "n2"
        Me.GridColumn11.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn11.FieldName = "Debit"
        Me.GridColumn11.GroupFormat.FormatString = "n2"
        Me.GridColumn11.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum)})
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 3
        Me.GridColumn11.Width = 97
        '
        'GridColumn12
        '
        Me.GridColumn12.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn12.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn12.Caption = "Credit"
        Me.GridColumn12.DisplayFormat.FormatString = "n2"
        Me.GridColumn12.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn12.FieldName = "Credit"
        Me.GridColumn12.GroupFormat.FormatString = "n2"
        Me.GridColumn12.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum)})
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 4
        Me.GridColumn12.Width = 90
        '
        'GridColumnRefID
        '
        Me.GridColumnRefID.Caption = "Ref ID"
        Me.GridColumnRefID.FieldName = "BillNo"
        Me.GridColumnRefID.Name = "GridColumnRefID"
        Me.GridColumnRefID.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumnRefID.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumnRefID.Visible = True
        Me.GridColumnRefID.VisibleIndex = 0
        Me.GridColumnRefID.Width = 60
        '
        'GridColumn9
        '
        Me.GridColumn9.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn9.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn9.Caption = "Type"
        Me.GridColumn9.FieldName = "JModeStatus"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 5
        '
        'btndeposit
        '
        Me.btndeposit.Location = New System.Drawing.Point(545, 14)
        Me.btndeposit.Name = "btndeposit"
        Me.btndeposit.Size = New System.Drawing.Size(47, 22)
        Me.btndeposit.StyleController = Me.LayoutControl3
        Me.btndeposit.TabIndex = 10
        Me.btndeposit.Text = "Deposit"
        '
        'btngetDtls
        '
        Me.btngetDtls.Location = New System.Drawing.Point(376, 14)
        Me.btngetDtls.Name = "btngetDtls"
        Me.btngetDtls.Size = New System.Drawing.Size(80, 22)
        Me.btngetDtls.StyleController = Me.LayoutControl3
        Me.btngetDtls.TabIndex = 9
        Me.btngetDtls.Text = "Get Details"
        '
        'txtcurrentbalance
        '
        Me.txtcurrentbalance.EditValue = "0.00 Cr"
        Me.txtcurrentbalance.Location = New System.Drawing.Point(926, 42)
        Me.txtcurrentbalance.Name = "txtcurrentbalance"
        Me.txtcurrentbalance.Properties.Appearance.Options.UseTextOptions = True
        Me.txtcurrentbalance.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtcurrentbalance.Properties.ReadOnly = True
        Me.txtcurrentbalance.Size = New System.Drawing.Size(160, 20)
        Me.txtcurrentbalance.StyleController = Me.LayoutControl3
        Me.txtcurrentbalance.TabIndex = 8
        '
        'txtopeningbalance
        '
        Me.txtopeningbalance.EditValue = "0.00 Dr"
        Me.txtopeningbalance.Location = New System.Drawing.Point(658, 42)
        Me.txtopeningbalance.Name = "txtopeningbalance"
        Me.txtopeningbalance.Properties.Appearance.Options.UseTextOptions = True
        Me.txtopeningbalance.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtopeningbalance.Properties.ReadOnly = True
        Me.txtopeningbalance.Size = New System.Drawing.Size(160, 20)
        Me.txtopeningbalance.StyleController = Me.LayoutControl3
        Me.txtopeningbalance.TabIndex = 7
        '
        'txtopenDate
        '
        Me.txtopenDate.Location = New System.Drawing.Point(702, 14)
        Me.txtopenDate.Name = "txtopenDate"
        Me.txtopenDate.Properties.ReadOnly = True
        Me.txtopenDate.Size = New System.Drawing.Size(384, 20)
        Me.txtopenDate.StyleController = Me.LayoutControl3
        Me.txtopenDate.TabIndex = 6
        '
        'txtledgername
        '
        Me.txtledgername.Location = New System.Drawing.Point(287, 42)
        Me.txtledgername.Name = "txtledgername"
        Me.txtledgername.Properties.ReadOnly = True
        Me.txtledgername.Size = New System.Drawing.Size(261, 20)
        Me.txtledgername.StyleController = Me.LayoutControl3
        Me.txtledgername.TabIndex = 5
        '
        'txtaccountID
        '
        Me.txtaccountID.Location = New System.Drawing.Point(118, 14)
        Me.txtaccountID.Name = "txtaccountID"
        Me.txtaccountID.Properties.ReadOnly = True
        Me.txtaccountID.Size = New System.Drawing.Size(252, 20)
        Me.txtaccountID.StyleController = Me.LayoutControl3
        Me.txtaccountID.TabIndex = 4
        '
        'LayoutControlGroup3
        '
        Me.LayoutControlGroup3.CustomizationFormText = "Root"
        Me.LayoutControlGroup3.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup3.GroupBordersVisible = False
        Me.LayoutControlGroup3.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem20, Me.LayoutControlItem21, Me.LayoutControlItem22, Me.LayoutControlItem23, Me.LayoutControlItem24, Me.LayoutControlItem25, Me.SimpleSeparator25, Me.SimpleSeparator26, Me.SimpleSeparator27, Me.SimpleSeparator28, Me.SimpleSeparator29, Me.SimpleSeparator30, Me.SimpleSeparator31, Me.SimpleSeparator32, Me.LayoutControlItem26, Me.SimpleSeparator33, Me.LayoutControlItem27, Me.SimpleSeparator34, Me.LayoutControlItem28, Me.LayoutControlItem39})
        Me.LayoutControlGroup3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup3.Name = "Root"
        Me.LayoutControlGroup3.Size = New System.Drawing.Size(1100, 731)
        Me.LayoutControlGroup3.Text = "Root"
        Me.LayoutControlGroup3.TextVisible = False
        '
        'LayoutControlItem20
        '
        Me.LayoutControlItem20.Control = Me.txtaccountID
        Me.LayoutControlItem20.CustomizationFormText = "Accout Id:"
        Me.LayoutControlItem20.Location = New System.Drawing.Point(2, 2)
        Me.LayoutControlItem20.Name = "LayoutControlItem20"
        Me.LayoutControlItem20.Size = New System.Drawing.Size(360, 26)
        Me.LayoutControlItem20.Text = "Refrence No:"
        Me.LayoutControlItem20.TextSize = New System.Drawing.Size(101, 13)
        '
        'LayoutControlItem21
        '
        Me.LayoutControlItem21.Control = Me.txtledgername
        Me.LayoutControlItem21.CustomizationFormText = "Ledger Name :"
        Me.LayoutControlItem21.Location = New System.Drawing.Point(171, 30)
        Me.LayoutControlItem21.Name = "LayoutControlItem21"
        Me.LayoutControlItem21.Size = New System.Drawing.Size(369, 24)
        Me.LayoutControlItem21.Text = "Ledger Name :"
        Me.LayoutControlItem21.TextSize = New System.Drawing.Size(101, 13)
        '
        'LayoutControlItem22
        '
        Me.LayoutControlItem22.Control = Me.txtopenDate
        Me.LayoutControlItem22.CustomizationFormText = "Account Open Date :"
        Me.LayoutControlItem22.Location = New System.Drawing.Point(586, 2)
        Me.LayoutControlItem22.Name = "LayoutControlItem22"
        Me.LayoutControlItem22.Size = New System.Drawing.Size(492, 26)
        Me.LayoutControlItem22.Text = "Account Open Date :"
        Me.LayoutControlItem22.TextSize = New System.Drawing.Size(101, 13)
        '
        'LayoutControlItem23
        '
        Me.LayoutControlItem23.Control = Me.txtopeningbalance
        Me.LayoutControlItem23.CustomizationFormText = "Opening Balance Dr :"
        Me.LayoutControlItem23.Location = New System.Drawing.Point(542, 30)
        Me.LayoutControlItem23.Name = "LayoutControlItem23"
        Me.LayoutControlItem23.Size = New System.Drawing.Size(268, 24)
        Me.LayoutControlItem23.Text = "Opening Balance Dr :"
        Me.LayoutControlItem23.TextSize = New System.Drawing.Size(101, 13)
        '
        'LayoutControlItem24
        '
        Me.LayoutControlItem24.Control = Me.txtcurrentbalance
        Me.LayoutControlItem24.CustomizationFormText = "Current Balance Cr:"
        Me.LayoutControlItem24.Location = New System.Drawing.Point(810, 30)
        Me.LayoutControlItem24.Name = "LayoutControlItem24"
        Me.LayoutControlItem24.Size = New System.Drawing.Size(268, 24)
        Me.LayoutControlItem24.Text = "Current Balance Cr:"
        Me.LayoutControlItem24.TextSize = New System.Drawing.Size(101, 13)
        '
        'LayoutControlItem25
        '
        Me.LayoutControlItem25.Control = Me.btngetDtls
        Me.LayoutControlItem25.CustomizationFormText = "LayoutControlItem25"
        Me.LayoutControlItem25.Location = New System.Drawing.Point(364, 2)
        Me.LayoutControlItem25.Name = "LayoutControlItem25"
        Me.LayoutControlItem25.Size = New System.Drawing.Size(84, 26)
        Me.LayoutControlItem25.Text = "LayoutControlItem25"
        Me.LayoutControlItem25.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem25.TextToControlDistance = 0
        Me.LayoutControlItem25.TextVisible = False
        '
        'SimpleSeparator25
        '
        Me.SimpleSeparator25.AllowHotTrack = False
        Me.SimpleSeparator25.CustomizationFormText = "SimpleSeparator25"
        Me.SimpleSeparator25.Location = New System.Drawing.Point(2, 28)
        Me.SimpleSeparator25.Name = "SimpleSeparator25"
        Me.SimpleSeparator25.Size = New System.Drawing.Size(1076, 2)
        Me.SimpleSeparator25.Text = "SimpleSeparator25"
        '
        'SimpleSeparator26
        '
        Me.SimpleSeparator26.AllowHotTrack = False
        Me.SimpleSeparator26.CustomizationFormText = "SimpleSeparator26"
        Me.SimpleSeparator26.Location = New System.Drawing.Point(2, 54)
        Me.SimpleSeparator26.Name = "SimpleSeparator26"
        Me.SimpleSeparator26.Size = New System.Drawing.Size(1076, 2)
        Me.SimpleSeparator26.Text = "SimpleSeparator26"
        '
        'SimpleSeparator27
        '
        Me.SimpleSeparator27.AllowHotTrack = False
        Me.SimpleSeparator27.CustomizationFormText = "SimpleSeparator27"
        Me.SimpleSeparator27.Location = New System.Drawing.Point(2, 0)
        Me.SimpleSeparator27.Name = "SimpleSeparator27"
        Me.SimpleSeparator27.Size = New System.Drawing.Size(1076, 2)
        Me.SimpleSeparator27.Text = "SimpleSeparator27"
        '
        'SimpleSeparator28
        '
        Me.SimpleSeparator28.AllowHotTrack = False
        Me.SimpleSeparator28.CustomizationFormText = "SimpleSeparator28"
        Me.SimpleSeparator28.Location = New System.Drawing.Point(584, 2)
        Me.SimpleSeparator28.Name = "SimpleSeparator28"
        Me.SimpleSeparator28.Size = New System.Drawing.Size(2, 26)
        Me.SimpleSeparator28.Text = "SimpleSeparator28"
        '
        'SimpleSeparator29
        '
        Me.SimpleSeparator29.AllowHotTrack = False
        Me.SimpleSeparator29.CustomizationFormText = "SimpleSeparator29"
        Me.SimpleSeparator29.Location = New System.Drawing.Point(540, 30)
        Me.SimpleSeparator29.Name = "SimpleSeparator29"
        Me.SimpleSeparator29.Size = New System.Drawing.Size(2, 24)
        Me.SimpleSeparator29.Text = "SimpleSeparator29"
        '
        'SimpleSeparator30
        '
        Me.SimpleSeparator30.AllowHotTrack = False
        Me.SimpleSeparator30.CustomizationFormText = "SimpleSeparator30"
        Me.SimpleSeparator30.Location = New System.Drawing.Point(1078, 0)
        Me.SimpleSeparator30.Name = "SimpleSeparator30"
        Me.SimpleSeparator30.Size = New System.Drawing.Size(2, 709)
        Me.SimpleSeparator30.Text = "SimpleSeparator30"
        '
        'SimpleSeparator31
        '
        Me.SimpleSeparator31.AllowHotTrack = False
        Me.SimpleSeparator31.CustomizationFormText = "SimpleSeparator31"
        Me.SimpleSeparator31.Location = New System.Drawing.Point(0, 0)
        Me.SimpleSeparator31.Name = "SimpleSeparator31"
        Me.SimpleSeparator31.Size = New System.Drawing.Size(2, 709)
        Me.SimpleSeparator31.Text = "SimpleSeparator31"
        '
        'SimpleSeparator32
        '
        Me.SimpleSeparator32.AllowHotTrack = False
        Me.SimpleSeparator32.CustomizationFormText = "SimpleSeparator32"
        Me.SimpleSeparator32.Location = New System.Drawing.Point(0, 709)
        Me.SimpleSeparator32.Name = "SimpleSeparator32"
        Me.SimpleSeparator32.Size = New System.Drawing.Size(1080, 2)
        Me.SimpleSeparator32.Text = "SimpleSeparator32"
        '
        'LayoutControlItem26
        '
        Me.LayoutControlItem26.Control = Me.btndeposit
        Me.LayoutControlItem26.CustomizationFormText = "LayoutControlItem26"
        Me.LayoutControlItem26.Location = New System.Drawing.Point(533, 2)
        Me.LayoutControlItem26.Name = "LayoutControlItem26"
        Me.LayoutControlItem26.Size = New System.Drawing.Size(51, 26)
        Me.LayoutControlItem26.Text = "LayoutControlItem26"
        Me.LayoutControlItem26.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem26.TextToControlDistance = 0
        Me.LayoutControlItem26.TextVisible = False
        '
        'SimpleSeparator33
        '
        Me.SimpleSeparator33.AllowHotTrack = False
        Me.SimpleSeparator33.CustomizationFormText = "SimpleSeparator33"
        Me.SimpleSeparator33.Location = New System.Drawing.Point(448, 2)
        Me.SimpleSeparator33.Name = "SimpleSeparator33"
        Me.SimpleSeparator33.Size = New System.Drawing.Size(2, 26)
        Me.SimpleSeparator33.Text = "SimpleSeparator33"
        '
        'LayoutControlItem27
        '
        Me.LayoutControlItem27.Control = Me.GridControl2
        Me.LayoutControlItem27.CustomizationFormText = "Transcation Details :"
        Me.LayoutControlItem27.Location = New System.Drawing.Point(2, 56)
        Me.LayoutControlItem27.Name = "LayoutControlItem27"
        Me.LayoutControlItem27.Size = New System.Drawing.Size(1076, 653)
        Me.LayoutControlItem27.Text = "Transcation Details :"
        Me.LayoutControlItem27.TextLocation = DevExpress.Utils.Locations.Top
        Me.LayoutControlItem27.TextSize = New System.Drawing.Size(101, 13)
        '
        'SimpleSeparator34
        '
        Me.SimpleSeparator34.AllowHotTrack = False
        Me.SimpleSeparator34.CustomizationFormText = "SimpleSeparator34"
        Me.SimpleSeparator34.Location = New System.Drawing.Point(362, 2)
        Me.SimpleSeparator34.Name = "SimpleSeparator34"
        Me.SimpleSeparator34.Size = New System.Drawing.Size(2, 26)
        Me.SimpleSeparator34.Text = "SimpleSeparator34"
        '
        'LayoutControlItem28
        '
        Me.LayoutControlItem28.Control = Me.btnClear
        Me.LayoutControlItem28.CustomizationFormText = "LayoutControlItem28"
        Me.LayoutControlItem28.Location = New System.Drawing.Point(450, 2)
        Me.LayoutControlItem28.Name = "LayoutControlItem28"
        Me.LayoutControlItem28.Size = New System.Drawing.Size(83, 26)
        Me.LayoutControlItem28.Text = "LayoutControlItem28"
        Me.LayoutControlItem28.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem28.TextToControlDistance = 0
        Me.LayoutControlItem28.TextVisible = False
        '
        'LayoutControlItem39
        '
        Me.LayoutControlItem39.Control = Me.txtledgerId
        Me.LayoutControlItem39.CustomizationFormText = "Ledger ID :"
        Me.LayoutControlItem39.Location = New System.Drawing.Point(2, 30)
        Me.LayoutControlItem39.Name = "LayoutControlItem39"
        Me.LayoutControlItem39.Size = New System.Drawing.Size(169, 24)
        Me.LayoutControlItem39.Text = "Ledger ID :"
        Me.LayoutControlItem39.TextSize = New System.Drawing.Size(101, 13)
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.LayoutControl4)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(1100, 731)
        Me.XtraTabPage3.Text = "Upload Documents"
        '
        'LayoutControl4
        '
        Me.LayoutControl4.Controls.Add(Me.btnCreateFolder)
        Me.LayoutControl4.Controls.Add(Me.txtautocode)
        Me.LayoutControl4.Controls.Add(Me.btnListofFiles)
        Me.LayoutControl4.Controls.Add(Me.btnUpLoad)
        Me.LayoutControl4.Controls.Add(Me.GridControl3)
        Me.LayoutControl4.Controls.Add(Me.txtfilename)
        Me.LayoutControl4.Controls.Add(Me.btnBrowse)
        Me.LayoutControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl4.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl4.Name = "LayoutControl4"
        Me.LayoutControl4.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(820, 527, 250, 350)
        Me.LayoutControl4.Root = Me.LayoutControlGroup4
        Me.LayoutControl4.Size = New System.Drawing.Size(1100, 731)
        Me.LayoutControl4.TabIndex = 0
        Me.LayoutControl4.Text = "LayoutControl4"
        '
        'btnCreateFolder
        '
        Me.btnCreateFolder.Image = CType(resources.GetObject("btnCreateFolder.Image"), System.Drawing.Image)
        Me.btnCreateFolder.Location = New System.Drawing.Point(688, 58)
        Me.btnCreateFolder.Name = "btnCreateFolder"
        Me.btnCreateFolder.Size = New System.Drawing.Size(114, 38)
        Me.btnCreateFolder.StyleController = Me.LayoutControl4
        Me.btnCreateFolder.TabIndex = 10
        Me.btnCreateFolder.Text = "Create Floder"
        '
        'txtautocode
        '
        Me.txtautocode.Location = New System.Drawing.Point(662, 14)
        Me.txtautocode.Name = "txtautocode"
        Me.txtautocode.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 18.0!)
        Me.txtautocode.Properties.Appearance.Options.UseFont = True
        Me.txtautocode.Size = New System.Drawing.Size(233, 36)
        Me.txtautocode.StyleController = Me.LayoutControl4
        Me.txtautocode.TabIndex = 9
        '
        'btnListofFiles
        '
        Me.btnListofFiles.Image = CType(resources.GetObject("btnListofFiles.Image"), System.Drawing.Image)
        Me.btnListofFiles.Location = New System.Drawing.Point(899, 14)
        Me.btnListofFiles.Name = "btnListofFiles"
        Me.btnListofFiles.Size = New System.Drawing.Size(87, 38)
        Me.btnListofFiles.StyleController = Me.LayoutControl4
        Me.btnListofFiles.TabIndex = 8
        Me.btnListofFiles.Text = "Get Files"
        '
        'btnUpLoad
        '
        Me.btnUpLoad.Image = CType(resources.GetObject("btnUpLoad.Image"), System.Drawing.Image)
        Me.btnUpLoad.Location = New System.Drawing.Point(552, 58)
        Me.btnUpLoad.Name = "btnUpLoad"
        Me.btnUpLoad.Size = New System.Drawing.Size(132, 38)
        Me.btnUpLoad.StyleController = Me.LayoutControl4
        Me.btnUpLoad.TabIndex = 7
        Me.btnUpLoad.Text = "Upload"
        '
        'GridControl3
        '
        Me.GridControl3.Location = New System.Drawing.Point(14, 118)
        Me.GridControl3.MainView = Me.GridView3
        Me.GridControl3.Name = "GridControl3"
        Me.GridControl3.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemButtonEditDownload, Me.RepositoryItemButtonEditDelete})
        Me.GridControl3.Size = New System.Drawing.Size(1072, 599)
        Me.GridControl3.TabIndex = 6
        Me.GridControl3.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3})
        '
        'GridView3
        '
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4})
        Me.GridView3.GridControl = Me.GridControl3
        Me.GridView3.Name = "GridView3"
        Me.GridView3.OptionsBehavior.Editable = False
        Me.GridView3.OptionsBehavior.ReadOnly = True
        Me.GridView3.OptionsView.ShowGroupPanel = False
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "ID"
        Me.GridColumn1.FieldName = "Id"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 95
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "File Name"
        Me.GridColumn2.FieldName = "FileName"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        Me.GridColumn2.Width = 770
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Download"
        Me.GridColumn3.ColumnEdit = Me.RepositoryItemButtonEditDownload
        Me.GridColumn3.FieldName = "DownLink"
        Me.GridColumn3.Image = CType(resources.GetObject("GridColumn3.Image"), System.Drawing.Image)
        Me.GridColumn3.ImageAlignment = System.Drawing.StringAlignment.Center
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 2
        Me.GridColumn3.Width = 93
        '
        'RepositoryItemButtonEditDownload
        '
        Me.RepositoryItemButtonEditDownload.AutoHeight = False
        Me.RepositoryItemButtonEditDownload.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, CType(resources.GetObject("RepositoryItemButtonEditDownload.Buttons"), System.Drawing.Image), New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, "", Nothing, Nothing, True)})
        Me.RepositoryItemButtonEditDownload.Name = "RepositoryItemButtonEditDownload"
        Me.RepositoryItemButtonEditDownload.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Delete"
        Me.GridColumn4.ColumnEdit = Me.RepositoryItemButtonEditDelete
        Me.GridColumn4.FieldName = "Delete"
        Me.GridColumn4.Image = CType(resources.GetObject("GridColumn4.Image"), System.Drawing.Image)
        Me.GridColumn4.ImageAlignment = System.Drawing.StringAlignment.Center
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 3
        Me.GridColumn4.Width = 96
        '
        'RepositoryItemButtonEditDelete
        '
        Me.RepositoryItemButtonEditDelete.AutoHeight = False
        Me.RepositoryItemButtonEditDelete.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, CType(resources.GetObject("RepositoryItemButtonEditDelete.Buttons"), System.Drawing.Image), New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject2, "", Nothing, Nothing, True)})
        Me.RepositoryItemButtonEditDelete.Name = "RepositoryItemButtonEditDelete"
        Me.RepositoryItemButtonEditDelete.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        '
        'txtfilename
        '
        Me.txtfilename.Location = New System.Drawing.Point(123, 14)
        Me.txtfilename.Name = "txtfilename"
        Me.txtfilename.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 18.0!)
        Me.txtfilename.Properties.Appearance.Options.UseFont = True
        Me.txtfilename.Size = New System.Drawing.Size(426, 36)
        Me.txtfilename.StyleController = Me.LayoutControl4
        Me.txtfilename.TabIndex = 5
        '
        'btnBrowse
        '
        Me.btnBrowse.Location = New System.Drawing.Point(123, 58)
        Me.btnBrowse.Name = "btnBrowse"
        Me.btnBrowse.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 18.0!)
        Me.btnBrowse.Properties.Appearance.Options.UseFont = True
        Me.btnBrowse.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.btnBrowse.Size = New System.Drawing.Size(425, 36)
        Me.btnBrowse.StyleController = Me.LayoutControl4
        Me.btnBrowse.TabIndex = 4
        '
        'LayoutControlGroup4
        '
        Me.LayoutControlGroup4.CustomizationFormText = "Root"
        Me.LayoutControlGroup4.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup4.GroupBordersVisible = False
        Me.LayoutControlGroup4.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem30, Me.LayoutControlItem31, Me.LayoutControlItem32, Me.LayoutControlItem33, Me.LayoutControlItem34, Me.EmptySpaceItem2, Me.EmptySpaceItem3, Me.SimpleSeparator35, Me.SimpleSeparator36, Me.SimpleSeparator37, Me.SimpleSeparator38, Me.SimpleSeparator39, Me.SimpleSeparator40, Me.LayoutControlItem35, Me.LayoutControlItem36})
        Me.LayoutControlGroup4.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup4.Name = "Root"
        Me.LayoutControlGroup4.Size = New System.Drawing.Size(1100, 731)
        Me.LayoutControlGroup4.Text = "Root"
        Me.LayoutControlGroup4.TextVisible = False
        '
        'LayoutControlItem30
        '
        Me.LayoutControlItem30.Control = Me.btnBrowse
        Me.LayoutControlItem30.CustomizationFormText = "Browse File :"
        Me.LayoutControlItem30.Location = New System.Drawing.Point(2, 46)
        Me.LayoutControlItem30.Name = "LayoutControlItem30"
        Me.LayoutControlItem30.Size = New System.Drawing.Size(538, 42)
        Me.LayoutControlItem30.Text = "Browse File :"
        Me.LayoutControlItem30.TextSize = New System.Drawing.Size(106, 13)
        '
        'LayoutControlItem31
        '
        Me.LayoutControlItem31.Control = Me.txtfilename
        Me.LayoutControlItem31.CustomizationFormText = "File Name:"
        Me.LayoutControlItem31.Location = New System.Drawing.Point(2, 2)
        Me.LayoutControlItem31.Name = "LayoutControlItem31"
        Me.LayoutControlItem31.Size = New System.Drawing.Size(539, 42)
        Me.LayoutControlItem31.Text = "File Name:"
        Me.LayoutControlItem31.TextSize = New System.Drawing.Size(106, 13)
        '
        'LayoutControlItem32
        '
        Me.LayoutControlItem32.Control = Me.GridControl3
        Me.LayoutControlItem32.CustomizationFormText = "Files Destails :"
        Me.LayoutControlItem32.Location = New System.Drawing.Point(2, 90)
        Me.LayoutControlItem32.Name = "LayoutControlItem32"
        Me.LayoutControlItem32.Size = New System.Drawing.Size(1076, 619)
        Me.LayoutControlItem32.Text = "Files Destails :"
        Me.LayoutControlItem32.TextLocation = DevExpress.Utils.Locations.Top
        Me.LayoutControlItem32.TextSize = New System.Drawing.Size(106, 13)
        '
        'LayoutControlItem33
        '
        Me.LayoutControlItem33.Control = Me.btnUpLoad
        Me.LayoutControlItem33.CustomizationFormText = "LayoutControlItem33"
        Me.LayoutControlItem33.Location = New System.Drawing.Point(540, 46)
        Me.LayoutControlItem33.Name = "LayoutControlItem33"
        Me.LayoutControlItem33.Size = New System.Drawing.Size(136, 42)
        Me.LayoutControlItem33.Text = "LayoutControlItem33"
        Me.LayoutControlItem33.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem33.TextToControlDistance = 0
        Me.LayoutControlItem33.TextVisible = False
        '
        'LayoutControlItem34
        '
        Me.LayoutControlItem34.Control = Me.btnListofFiles
        Me.LayoutControlItem34.CustomizationFormText = "LayoutControlItem34"
        Me.LayoutControlItem34.Location = New System.Drawing.Point(887, 2)
        Me.LayoutControlItem34.Name = "LayoutControlItem34"
        Me.LayoutControlItem34.Size = New System.Drawing.Size(91, 42)
        Me.LayoutControlItem34.Text = "LayoutControlItem34"
        Me.LayoutControlItem34.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem34.TextToControlDistance = 0
        Me.LayoutControlItem34.TextVisible = False
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.CustomizationFormText = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(978, 2)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(100, 42)
        Me.EmptySpaceItem2.Text = "EmptySpaceItem2"
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.CustomizationFormText = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(794, 46)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(284, 42)
        Me.EmptySpaceItem3.Text = "EmptySpaceItem3"
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'SimpleSeparator35
        '
        Me.SimpleSeparator35.AllowHotTrack = False
        Me.SimpleSeparator35.CustomizationFormText = "SimpleSeparator35"
        Me.SimpleSeparator35.Location = New System.Drawing.Point(2, 44)
        Me.SimpleSeparator35.Name = "SimpleSeparator35"
        Me.SimpleSeparator35.Size = New System.Drawing.Size(1076, 2)
        Me.SimpleSeparator35.Text = "SimpleSeparator35"
        '
        'SimpleSeparator36
        '
        Me.SimpleSeparator36.AllowHotTrack = False
        Me.SimpleSeparator36.CustomizationFormText = "SimpleSeparator36"
        Me.SimpleSeparator36.Location = New System.Drawing.Point(2, 0)
        Me.SimpleSeparator36.Name = "SimpleSeparator36"
        Me.SimpleSeparator36.Size = New System.Drawing.Size(1076, 2)
        Me.SimpleSeparator36.Text = "SimpleSeparator36"
        '
        'SimpleSeparator37
        '
        Me.SimpleSeparator37.AllowHotTrack = False
        Me.SimpleSeparator37.CustomizationFormText = "SimpleSeparator37"
        Me.SimpleSeparator37.Location = New System.Drawing.Point(2, 88)
        Me.SimpleSeparator37.Name = "SimpleSeparator37"
        Me.SimpleSeparator37.Size = New System.Drawing.Size(1076, 2)
        Me.SimpleSeparator37.Text = "SimpleSeparator37"
        '
        'SimpleSeparator38
        '
        Me.SimpleSeparator38.AllowHotTrack = False
        Me.SimpleSeparator38.CustomizationFormText = "SimpleSeparator38"
        Me.SimpleSeparator38.Location = New System.Drawing.Point(0, 0)
        Me.SimpleSeparator38.Name = "SimpleSeparator38"
        Me.SimpleSeparator38.Size = New System.Drawing.Size(2, 709)
        Me.SimpleSeparator38.Text = "SimpleSeparator38"
        '
        'SimpleSeparator39
        '
        Me.SimpleSeparator39.AllowHotTrack = False
        Me.SimpleSeparator39.CustomizationFormText = "SimpleSeparator39"
        Me.SimpleSeparator39.Location = New System.Drawing.Point(1078, 0)
        Me.SimpleSeparator39.Name = "SimpleSeparator39"
        Me.SimpleSeparator39.Size = New System.Drawing.Size(2, 709)
        Me.SimpleSeparator39.Text = "SimpleSeparator39"
        '
        'SimpleSeparator40
        '
        Me.SimpleSeparator40.AllowHotTrack = False
        Me.SimpleSeparator40.CustomizationFormText = "SimpleSeparator40"
        Me.SimpleSeparator40.Location = New System.Drawing.Point(0, 709)
        Me.SimpleSeparator40.Name = "SimpleSeparator40"
        Me.SimpleSeparator40.Size = New System.Drawing.Size(1080, 2)
        Me.SimpleSeparator40.Text = "SimpleSeparator40"
        '
        'LayoutControlItem35
        '
        Me.LayoutControlItem35.Control = Me.txtautocode
        Me.LayoutControlItem35.CustomizationFormText = "Auto Generate Code :"
        Me.LayoutControlItem35.Location = New System.Drawing.Point(541, 2)
        Me.LayoutControlItem35.Name = "LayoutControlItem35"
        Me.LayoutControlItem35.Size = New System.Drawing.Size(346, 42)
        Me.LayoutControlItem35.Text = "Auto Generate Code :"
        Me.LayoutControlItem35.TextSize = New System.Drawing.Size(106, 13)
        '
        'LayoutControlItem36
        '
        Me.LayoutControlItem36.Control = Me.btnCreateFolder
        Me.LayoutControlItem36.CustomizationFormText = "LayoutControlItem36"
        Me.LayoutControlItem36.Location = New System.Drawing.Point(676, 46)
        Me.LayoutControlItem36.Name = "LayoutControlItem36"
        Me.LayoutControlItem36.Size = New System.Drawing.Size(118, 42)
        Me.LayoutControlItem36.Text = "LayoutControlItem36"
        Me.LayoutControlItem36.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem36.TextToControlDistance = 0
        Me.LayoutControlItem36.TextVisible = False
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.AppearanceGroup.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LayoutControlGroup1.AppearanceGroup.Options.UseBackColor = True
        Me.LayoutControlGroup1.CustomizationFormText = "LayoutControlGroup1"
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[False]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(1110, 763)
        Me.LayoutControlGroup1.Text = "LayoutControlGroup1"
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.XtraTabControl1
        Me.LayoutControlItem1.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(1110, 763)
        Me.LayoutControlItem1.Text = "LayoutControlItem1"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextToControlDistance = 0
        Me.LayoutControlItem1.TextVisible = False
        '
        'btnagentlist
        '
        Me.btnagentlist.Image = CType(resources.GetObject("btnagentlist.Image"), System.Drawing.Image)
        Me.btnagentlist.Location = New System.Drawing.Point(491, 3)
        Me.btnagentlist.Name = "btnagentlist"
        Me.btnagentlist.Size = New System.Drawing.Size(116, 40)
        Me.btnagentlist.TabIndex = 4
        Me.btnagentlist.Text = "Agent List"
        '
        'frmClientData
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1110, 763)
        Me.Controls.Add(Me.LayoutControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmClientData"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Client Information"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl2.ResumeLayout(False)
        CType(Me.txtdifence2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtdifence1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtclientCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        CType(Me.chkclientactive.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtclientcourt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtclientveichleinfo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtclientfileno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtclientemail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtclientphone.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtclientic.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtclientname.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtclientid.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtclientfileopendate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtclientfileopendate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtclientaccidentdate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtclientaccidentdate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtclientclosedate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtclientclosedate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtagent.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtclientinsuranceno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleLabelItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleSeparator1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleSeparator4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleSeparator10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleSeparator11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleSeparator12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleSeparator13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleSeparator14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleSeparator5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleSeparator15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleSeparator6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleSeparator7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleSeparator8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleSeparator16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleSeparator17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleSeparator19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleSeparator3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleSeparator20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleSeparator21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleSeparator22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleSeparator23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleSeparator24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleSeparator42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleSeparator2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleSeparator9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem38, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.LayoutControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl3.ResumeLayout(False)
        CType(Me.txtledgerId.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtcurrentbalance.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtopeningbalance.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtopenDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtledgername.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtaccountID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleSeparator25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleSeparator26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleSeparator27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleSeparator28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleSeparator29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleSeparator30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleSeparator31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleSeparator32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleSeparator33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleSeparator34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem39, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage3.ResumeLayout(False)
        CType(Me.LayoutControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl4.ResumeLayout(False)
        CType(Me.txtautocode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemButtonEditDownload, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemButtonEditDelete, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtfilename.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnBrowse.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleSeparator35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleSeparator36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleSeparator37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleSeparator38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleSeparator39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleSeparator40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
