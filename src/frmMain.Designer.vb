<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.barbtnusermaster = New DevExpress.XtraBars.BarButtonItem()
        Me.barbtnnewclient = New DevExpress.XtraBars.BarButtonItem()
        Me.barbtnmenu = New DevExpress.XtraBars.BarButtonItem()
        Me.barbtnledgerentry = New DevExpress.XtraBars.BarButtonItem()
        Me.barbtnledgerreport = New DevExpress.XtraBars.BarButtonItem()
        Me.barbtnapplicationsetting = New DevExpress.XtraBars.BarButtonItem()
        Me.barstacompany = New DevExpress.XtraBars.BarStaticItem()
        Me.barstalocation = New DevExpress.XtraBars.BarStaticItem()
        Me.barstauser = New DevExpress.XtraBars.BarStaticItem()
        Me.barstabusinessdate = New DevExpress.XtraBars.BarStaticItem()
        Me.barstaver = New DevExpress.XtraBars.BarStaticItem()
        Me.barbtninvoice = New DevExpress.XtraBars.BarButtonItem()
        Me.barbtnexit = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPrintDesign = New DevExpress.XtraBars.BarButtonItem()
        Me.barbtnagentwise = New DevExpress.XtraBars.BarButtonItem()
        Me.barbtnagent = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup5 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar1 = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.DocumentManager1 = New DevExpress.XtraBars.Docking2010.DocumentManager(Me.components)
        Me.TabbedView1 = New DevExpress.XtraBars.Docking2010.Views.Tabbed.TabbedView(Me.components)
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DocumentManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabbedView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RibbonControl1
        '
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.barbtnusermaster, Me.barbtnnewclient, Me.barbtnmenu, Me.barbtnledgerentry, Me.barbtnledgerreport, Me.barbtnapplicationsetting, Me.barstacompany, Me.barstalocation, Me.barstauser, Me.barstabusinessdate, Me.barstaver, Me.barbtninvoice, Me.barbtnexit, Me.btnPrintDesign, Me.barbtnagentwise, Me.barbtnagent})
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.MaxItemId = 20
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl1.Size = New System.Drawing.Size(1344, 142)
        Me.RibbonControl1.StatusBar = Me.RibbonStatusBar1
        '
        'barbtnusermaster
        '
        Me.barbtnusermaster.Caption = "User Master"
        Me.barbtnusermaster.Glyph = CType(resources.GetObject("barbtnusermaster.Glyph"), System.Drawing.Image)
        Me.barbtnusermaster.Id = 1
        Me.barbtnusermaster.LargeGlyph = CType(resources.GetObject("barbtnusermaster.LargeGlyph"), System.Drawing.Image)
        Me.barbtnusermaster.Name = "barbtnusermaster"
        '
        'barbtnnewclient
        '
        Me.barbtnnewclient.Caption = "Client Information"
        Me.barbtnnewclient.Glyph = CType(resources.GetObject("barbtnnewclient.Glyph"), System.Drawing.Image)
        Me.barbtnnewclient.Id = 3
        Me.barbtnnewclient.LargeGlyph = CType(resources.GetObject("barbtnnewclient.LargeGlyph"), System.Drawing.Image)
        Me.barbtnnewclient.Name = "barbtnnewclient"
        '
        'barbtnmenu
        '
        Me.barbtnmenu.Caption = "Create Insurance "
        Me.barbtnmenu.Glyph = CType(resources.GetObject("barbtnmenu.Glyph"), System.Drawing.Image)
        Me.barbtnmenu.Id = 4
        Me.barbtnmenu.LargeGlyph = CType(resources.GetObject("barbtnmenu.LargeGlyph"), System.Drawing.Image)
        Me.barbtnmenu.Name = "barbtnmenu"
        '
        'barbtnledgerentry
        '
        Me.barbtnledgerentry.Caption = "Ledger Entry"
        Me.barbtnledgerentry.Glyph = CType(resources.GetObject("barbtnledgerentry.Glyph"), System.Drawing.Image)
        Me.barbtnledgerentry.Id = 6
        Me.barbtnledgerentry.LargeGlyph = CType(resources.GetObject("barbtnledgerentry.LargeGlyph"), System.Drawing.Image)
        Me.barbtnledgerentry.Name = "barbtnledgerentry"
        '
        'barbtnledgerreport
        '
        Me.barbtnledgerreport.Caption = "Ledger Report"
        Me.barbtnledgerreport.Glyph = CType(resources.GetObject("barbtnledgerreport.Glyph"), System.Drawing.Image)
        Me.barbtnledgerreport.Id = 7
        Me.barbtnledgerreport.LargeGlyph = CType(resources.GetObject("barbtnledgerreport.LargeGlyph"), System.Drawing.Image)
        Me.barbtnledgerreport.Name = "barbtnledgerreport"
        '
        'barbtnapplicationsetting
        '
        Me.barbtnapplicationsetting.Caption = "Application Settings"
        Me.barbtnapplicationsetting.Glyph = CType(resources.GetObject("barbtnapplicationsetting.Glyph"), System.Drawing.Image)
        Me.barbtnapplicationsetting.Id = 8
        Me.barbtnapplicationsetting.LargeGlyph = CType(resources.GetObject("barbtnapplicationsetting.LargeGlyph"), System.Drawing.Image)
        Me.barbtnapplicationsetting.Name = "barbtnapplicationsetting"
        '
        'barstacompany
        '
        Me.barstacompany.Caption = "Company"
        Me.barstacompany.Id = 9
        Me.barstacompany.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.barstacompany.ItemAppearance.Normal.Options.UseFont = True
        Me.barstacompany.Name = "barstacompany"
        Me.barstacompany.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'barstalocation
        '
        Me.barstalocation.Caption = "Location"
        Me.barstalocation.Id = 10
        Me.barstalocation.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.barstalocation.ItemAppearance.Normal.Options.UseFont = True
        Me.barstalocation.Name = "barstalocation"
        Me.barstalocation.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'barstauser
        '
        Me.barstauser.Caption = "User"
        Me.barstauser.Id = 11
        Me.barstauser.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.barstauser.ItemAppearance.Normal.Options.UseFont = True
        Me.barstauser.Name = "barstauser"
        Me.barstauser.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'barstabusinessdate
        '
        Me.barstabusinessdate.Caption = "Business Date"
        Me.barstabusinessdate.Id = 12
        Me.barstabusinessdate.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.barstabusinessdate.ItemAppearance.Normal.Options.UseFont = True
        Me.barstabusinessdate.Name = "barstabusinessdate"
        Me.barstabusinessdate.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'barstaver
        '
        Me.barstaver.Caption = "ver"
        Me.barstaver.Id = 13
        Me.barstaver.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.barstaver.ItemAppearance.Normal.Options.UseFont = True
        Me.barstaver.Name = "barstaver"
        Me.barstaver.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'barbtninvoice
        '
        Me.barbtninvoice.Caption = "Payment Voucher"
        Me.barbtninvoice.Glyph = CType(resources.GetObject("barbtninvoice.Glyph"), System.Drawing.Image)
        Me.barbtninvoice.Id = 14
        Me.barbtninvoice.LargeGlyph = CType(resources.GetObject("barbtninvoice.LargeGlyph"), System.Drawing.Image)
        Me.barbtninvoice.Name = "barbtninvoice"
        ToolTipTitleItem1.Text = "Payment Voucher"
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        Me.barbtninvoice.SuperTip = SuperToolTip1
        '
        'barbtnexit
        '
        Me.barbtnexit.Caption = "Exit"
        Me.barbtnexit.Glyph = CType(resources.GetObject("barbtnexit.Glyph"), System.Drawing.Image)
        Me.barbtnexit.Id = 15
        Me.barbtnexit.LargeGlyph = CType(resources.GetObject("barbtnexit.LargeGlyph"), System.Drawing.Image)
        Me.barbtnexit.Name = "barbtnexit"
        '
        'btnPrintDesign
        '
        Me.btnPrintDesign.Caption = "Print Design"
        Me.btnPrintDesign.Glyph = CType(resources.GetObject("btnPrintDesign.Glyph"), System.Drawing.Image)
        Me.btnPrintDesign.Id = 17
        Me.btnPrintDesign.LargeGlyph = CType(resources.GetObject("btnPrintDesign.LargeGlyph"), System.Drawing.Image)
        Me.btnPrintDesign.Name = "btnPrintDesign"
        '
        'barbtnagentwise
        '
        Me.barbtnagentwise.Caption = "Agentwise Report"
        Me.barbtnagentwise.Glyph = CType(resources.GetObject("barbtnagentwise.Glyph"), System.Drawing.Image)
        Me.barbtnagentwise.Id = 18
        Me.barbtnagentwise.LargeGlyph = CType(resources.GetObject("barbtnagentwise.LargeGlyph"), System.Drawing.Image)
        Me.barbtnagentwise.Name = "barbtnagentwise"
        '
        'barbtnagent
        '
        Me.barbtnagent.Caption = "Create Agent"
        Me.barbtnagent.Glyph = CType(resources.GetObject("barbtnagent.Glyph"), System.Drawing.Image)
        Me.barbtnagent.Id = 19
        Me.barbtnagent.LargeGlyph = CType(resources.GetObject("barbtnagent.LargeGlyph"), System.Drawing.Image)
        Me.barbtnagent.Name = "barbtnagent"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1, Me.RibbonPageGroup2, Me.RibbonPageGroup3, Me.RibbonPageGroup5, Me.RibbonPageGroup4})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Master"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.barbtnusermaster)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "Master"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.Add(Me.barbtnmenu)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.barbtnagent)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.barbtnnewclient)
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "Client Information"
        '
        'RibbonPageGroup3
        '
        Me.RibbonPageGroup3.ItemLinks.Add(Me.barbtninvoice)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.barbtnledgerentry)
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.Text = "Accounts"
        '
        'RibbonPageGroup5
        '
        Me.RibbonPageGroup5.ItemLinks.Add(Me.barbtnledgerreport)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.barbtnagentwise)
        Me.RibbonPageGroup5.Name = "RibbonPageGroup5"
        Me.RibbonPageGroup5.Text = "Report"
        '
        'RibbonPageGroup4
        '
        Me.RibbonPageGroup4.ItemLinks.Add(Me.barbtnapplicationsetting)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.btnPrintDesign)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.barbtnexit)
        Me.RibbonPageGroup4.Name = "RibbonPageGroup4"
        Me.RibbonPageGroup4.Text = "Settings"
        '
        'RibbonStatusBar1
        '
        Me.RibbonStatusBar1.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.RibbonStatusBar1.ItemLinks.Add(Me.barstaver)
        Me.RibbonStatusBar1.ItemLinks.Add(Me.barstacompany)
        Me.RibbonStatusBar1.ItemLinks.Add(Me.barstalocation)
        Me.RibbonStatusBar1.ItemLinks.Add(Me.barstauser)
        Me.RibbonStatusBar1.ItemLinks.Add(Me.barstabusinessdate)
        Me.RibbonStatusBar1.Location = New System.Drawing.Point(0, 702)
        Me.RibbonStatusBar1.Name = "RibbonStatusBar1"
        Me.RibbonStatusBar1.Ribbon = Me.RibbonControl1
        Me.RibbonStatusBar1.Size = New System.Drawing.Size(1344, 27)
        '
        'DocumentManager1
        '
        Me.DocumentManager1.ContainerControl = Me
        Me.DocumentManager1.MenuManager = Me.RibbonControl1
        Me.DocumentManager1.View = Me.TabbedView1
        Me.DocumentManager1.ViewCollection.AddRange(New DevExpress.XtraBars.Docking2010.Views.BaseView() {Me.TabbedView1})
        '
        'DockManager1
        '
        Me.DockManager1.Form = Me
        Me.DockManager1.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "DevExpress.XtraBars.StandaloneBarDockControl", "System.Windows.Forms.StatusBar", "System.Windows.Forms.MenuStrip", "System.Windows.Forms.StatusStrip", "DevExpress.XtraBars.Ribbon.RibbonStatusBar", "DevExpress.XtraBars.Ribbon.RibbonControl"})
        '
        'frmMain
        '
        Me.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1344, 729)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Controls.Add(Me.RibbonStatusBar1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.LookAndFeel.SkinName = "DevExpress Dark Style"
        Me.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Main"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DocumentManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabbedView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar1 As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents barbtnusermaster As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barbtnnewclient As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barbtnmenu As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barbtnledgerentry As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barbtnledgerreport As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barbtnapplicationsetting As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barstacompany As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents barstalocation As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents barstauser As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents barstabusinessdate As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents barstaver As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents barbtninvoice As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barbtnexit As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents DocumentManager1 As DevExpress.XtraBars.Docking2010.DocumentManager
    Friend WithEvents TabbedView1 As DevExpress.XtraBars.Docking2010.Views.Tabbed.TabbedView
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents btnPrintDesign As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barbtnagentwise As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barbtnagent As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup5 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
End Class
