<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LPPerTransferDailyMonthlyCheckList
    Inherits _Base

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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(LPPerTransferDailyMonthlyCheckList))
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar
        Me.btnSave = New DevExpress.XtraBars.BarLargeButtonItem
        Me.btnUndo = New DevExpress.XtraBars.BarLargeButtonItem
        Me.btnPerTransfer = New DevExpress.XtraBars.BarLargeButtonItem
        Me.btnDailyMonthly = New DevExpress.XtraBars.BarLargeButtonItem
        Me.btnClose = New DevExpress.XtraBars.BarLargeButtonItem
        Me.btnHelp = New DevExpress.XtraBars.BarLargeButtonItem
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl
        Me.lblVersion = New DevExpress.XtraBars.BarStaticItem
        Me.lblCopyright = New DevExpress.XtraBars.BarStaticItem
        Me.tabSystemCheck = New DevExpress.XtraTab.XtraTabControl
        Me.tab1 = New DevExpress.XtraTab.XtraTabPage
        Me.chkVerify5 = New DevExpress.XtraEditors.CheckEdit
        Me.lblLabel5 = New DevExpress.XtraEditors.LabelControl
        Me.chkVerify4 = New DevExpress.XtraEditors.CheckEdit
        Me.lblLabel4 = New DevExpress.XtraEditors.LabelControl
        Me.chkVerify3 = New DevExpress.XtraEditors.CheckEdit
        Me.chkVerify2 = New DevExpress.XtraEditors.CheckEdit
        Me.chkVerify1 = New DevExpress.XtraEditors.CheckEdit
        Me.lblLabel3 = New DevExpress.XtraEditors.LabelControl
        Me.lblLabel2 = New DevExpress.XtraEditors.LabelControl
        Me.lblLabel1 = New DevExpress.XtraEditors.LabelControl
        Me.tab2 = New DevExpress.XtraTab.XtraTabPage
        Me.lblMonthly = New DevExpress.XtraEditors.LabelControl
        Me.lblDaily = New DevExpress.XtraEditors.LabelControl
        Me.chkVerify10 = New DevExpress.XtraEditors.CheckEdit
        Me.lblLabel10 = New DevExpress.XtraEditors.LabelControl
        Me.chkVerify9 = New DevExpress.XtraEditors.CheckEdit
        Me.lblLabel9 = New DevExpress.XtraEditors.LabelControl
        Me.chkVerify6 = New DevExpress.XtraEditors.CheckEdit
        Me.lblLabel6 = New DevExpress.XtraEditors.LabelControl
        Me.chkVerify8 = New DevExpress.XtraEditors.CheckEdit
        Me.lblLabel8 = New DevExpress.XtraEditors.LabelControl
        Me.chkVerify7 = New DevExpress.XtraEditors.CheckEdit
        Me.lblLabel7 = New DevExpress.XtraEditors.LabelControl
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tabSystemCheck, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabSystemCheck.SuspendLayout()
        Me.tab1.SuspendLayout()
        CType(Me.chkVerify5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkVerify4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkVerify3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkVerify2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkVerify1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tab2.SuspendLayout()
        CType(Me.chkVerify10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkVerify9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkVerify6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkVerify8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkVerify7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BarManager1
        '
        Me.BarManager1.AllowCustomization = False
        Me.BarManager1.AllowQuickCustomization = False
        Me.BarManager1.AllowShowToolbarsPopup = False
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnClose, Me.btnSave, Me.lblVersion, Me.lblCopyright, Me.btnUndo, Me.btnPerTransfer, Me.btnDailyMonthly, Me.btnHelp})
        Me.BarManager1.MaxItemId = 11
        '
        'Bar1
        '
        Me.Bar1.BarItemHorzIndent = 15
        Me.Bar1.BarItemVertIndent = 5
        Me.Bar1.BarName = "Tools"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnSave, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnUndo), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPerTransfer, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnDailyMonthly), New DevExpress.XtraBars.LinkPersistInfo(Me.btnClose, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnHelp)})
        Me.Bar1.OptionsBar.AllowQuickCustomization = False
        Me.Bar1.OptionsBar.DrawDragBorder = False
        Me.Bar1.OptionsBar.UseWholeRow = True
        Me.Bar1.Text = "Tools"
        '
        'btnSave
        '
        Me.btnSave.Caption = "Save/Print"
        Me.btnSave.Id = 1
        Me.btnSave.LargeGlyph = My.Resources.Resources.Save
        Me.btnSave.Name = "btnSave"
        '
        'btnUndo
        '
        Me.btnUndo.Caption = "Undo"
        Me.btnUndo.Id = 5
        Me.btnUndo.LargeGlyph = My.Resources.Resources.Undo
        Me.btnUndo.Name = "btnUndo"
        '
        'btnPerTransfer
        '
        Me.btnPerTransfer.Caption = "Per Transfer"
        Me.btnPerTransfer.Id = 6
        Me.btnPerTransfer.LargeGlyph = My.Resources.Resources.Page
        Me.btnPerTransfer.Name = "btnPerTransfer"
        '
        'btnDailyMonthly
        '
        Me.btnDailyMonthly.Caption = "Daily / Monthly"
        Me.btnDailyMonthly.Id = 7
        Me.btnDailyMonthly.LargeGlyph = My.Resources.Resources.Page
        Me.btnDailyMonthly.Name = "btnDailyMonthly"
        '
        'btnClose
        '
        Me.btnClose.Caption = "Close"
        Me.btnClose.Id = 0
        Me.btnClose.LargeGlyph = My.Resources.Resources.Close
        Me.btnClose.Name = "btnClose"
        '
        'btnHelp
        '
        Me.btnHelp.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.btnHelp.Glyph = My.Resources.Resources.Help
        Me.btnHelp.Id = 10
        Me.btnHelp.Name = "btnHelp"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(784, 65)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 527)
        Me.barDockControlBottom.Size = New System.Drawing.Size(784, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 65)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 462)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(784, 65)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 462)
        '
        'lblVersion
        '
        Me.lblVersion.Border = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblVersion.Caption = "Energy Trac 4.0.1.101206"
        Me.lblVersion.Id = 3
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'lblCopyright
        '
        Me.lblCopyright.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.lblCopyright.Border = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblCopyright.Caption = "© Northwind Labs, a Contoso company"
        Me.lblCopyright.Id = 4
        Me.lblCopyright.Name = "lblCopyright"
        Me.lblCopyright.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'tabSystemCheck
        '
        Me.tabSystemCheck.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.tabSystemCheck.Appearance.Options.UseFont = True
        Me.tabSystemCheck.AppearancePage.Header.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.tabSystemCheck.AppearancePage.Header.Options.UseFont = True
        Me.tabSystemCheck.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabSystemCheck.Location = New System.Drawing.Point(0, 65)
        Me.tabSystemCheck.Name = "tabSystemCheck"
        Me.tabSystemCheck.SelectedTabPage = Me.tab1
        Me.tabSystemCheck.ShowTabHeader = DevExpress.Utils.DefaultBoolean.[False]
        Me.tabSystemCheck.Size = New System.Drawing.Size(784, 462)
        Me.tabSystemCheck.TabIndex = 59
        Me.tabSystemCheck.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tab1, Me.tab2})
        Me.tabSystemCheck.TabPageWidth = 100
        '
        'tab1
        '
        Me.tab1.Controls.Add(Me.chkVerify5)
        Me.tab1.Controls.Add(Me.lblLabel5)
        Me.tab1.Controls.Add(Me.chkVerify4)
        Me.tab1.Controls.Add(Me.lblLabel4)
        Me.tab1.Controls.Add(Me.chkVerify3)
        Me.tab1.Controls.Add(Me.chkVerify2)
        Me.tab1.Controls.Add(Me.chkVerify1)
        Me.tab1.Controls.Add(Me.lblLabel3)
        Me.tab1.Controls.Add(Me.lblLabel2)
        Me.tab1.Controls.Add(Me.lblLabel1)
        Me.tab1.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.tab1.Name = "tab1"
        Me.tab1.Size = New System.Drawing.Size(781, 455)
        Me.tab1.Text = "Per Transfer"
        '
        'chkVerify5
        '
        Me.chkVerify5.Location = New System.Drawing.Point(685, 411)
        Me.chkVerify5.MenuManager = Me.BarManager1
        Me.chkVerify5.Name = "chkVerify5"
        Me.chkVerify5.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.chkVerify5.Properties.Appearance.Options.UseFont = True
        Me.chkVerify5.Properties.Caption = "Verified"
        Me.chkVerify5.Size = New System.Drawing.Size(83, 26)
        Me.chkVerify5.TabIndex = 5
        Me.chkVerify5.Tag = "pertrans5"
        '
        'lblLabel5
        '
        Me.lblLabel5.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.lblLabel5.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblLabel5.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblLabel5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblLabel5.Location = New System.Drawing.Point(21, 397)
        Me.lblLabel5.Name = "lblLabel5"
        Me.lblLabel5.Size = New System.Drawing.Size(590, 49)
        Me.lblLabel5.TabIndex = 73
        Me.lblLabel5.Text = "For a truck so equipped, attendant must possess off-truck remote activation devic" & _
            "e at all times during the unloading operation."
        '
        'chkVerify4
        '
        Me.chkVerify4.Location = New System.Drawing.Point(685, 329)
        Me.chkVerify4.MenuManager = Me.BarManager1
        Me.chkVerify4.Name = "chkVerify4"
        Me.chkVerify4.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.chkVerify4.Properties.Appearance.Options.UseFont = True
        Me.chkVerify4.Properties.Caption = "Verified"
        Me.chkVerify4.Size = New System.Drawing.Size(83, 26)
        Me.chkVerify4.TabIndex = 4
        Me.chkVerify4.Tag = "pertrans4"
        '
        'lblLabel4
        '
        Me.lblLabel4.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.lblLabel4.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblLabel4.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblLabel4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblLabel4.Location = New System.Drawing.Point(21, 306)
        Me.lblLabel4.Name = "lblLabel4"
        Me.lblLabel4.Size = New System.Drawing.Size(590, 72)
        Me.lblLabel4.TabIndex = 71
        Me.lblLabel4.Text = resources.GetString("lblLabel4.Text")
        '
        'chkVerify3
        '
        Me.chkVerify3.Location = New System.Drawing.Point(685, 229)
        Me.chkVerify3.MenuManager = Me.BarManager1
        Me.chkVerify3.Name = "chkVerify3"
        Me.chkVerify3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.chkVerify3.Properties.Appearance.Options.UseFont = True
        Me.chkVerify3.Properties.Caption = "Verified"
        Me.chkVerify3.Size = New System.Drawing.Size(83, 26)
        Me.chkVerify3.TabIndex = 3
        Me.chkVerify3.Tag = "pertrans3"
        '
        'chkVerify2
        '
        Me.chkVerify2.Location = New System.Drawing.Point(685, 143)
        Me.chkVerify2.MenuManager = Me.BarManager1
        Me.chkVerify2.Name = "chkVerify2"
        Me.chkVerify2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.chkVerify2.Properties.Appearance.Options.UseFont = True
        Me.chkVerify2.Properties.Caption = "Verified"
        Me.chkVerify2.Size = New System.Drawing.Size(83, 26)
        Me.chkVerify2.TabIndex = 2
        Me.chkVerify2.Tag = "pertrans2"
        '
        'chkVerify1
        '
        Me.chkVerify1.Location = New System.Drawing.Point(685, 48)
        Me.chkVerify1.MenuManager = Me.BarManager1
        Me.chkVerify1.Name = "chkVerify1"
        Me.chkVerify1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.chkVerify1.Properties.Appearance.Options.UseFont = True
        Me.chkVerify1.Properties.Caption = "Verified"
        Me.chkVerify1.Size = New System.Drawing.Size(83, 26)
        Me.chkVerify1.TabIndex = 1
        Me.chkVerify1.Tag = "pertrans1"
        '
        'lblLabel3
        '
        Me.lblLabel3.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.lblLabel3.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblLabel3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblLabel3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblLabel3.Location = New System.Drawing.Point(21, 197)
        Me.lblLabel3.Name = "lblLabel3"
        Me.lblLabel3.Size = New System.Drawing.Size(602, 90)
        Me.lblLabel3.TabIndex = 53
        Me.lblLabel3.Text = resources.GetString("lblLabel3.Text")
        '
        'lblLabel2
        '
        Me.lblLabel2.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.lblLabel2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblLabel2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblLabel2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblLabel2.Location = New System.Drawing.Point(21, 135)
        Me.lblLabel2.Name = "lblLabel2"
        Me.lblLabel2.Size = New System.Drawing.Size(602, 43)
        Me.lblLabel2.TabIndex = 51
        Me.lblLabel2.Text = "Carry in truck written emergency discharge control procedures for all delivery op" & _
            "erations."
        '
        'lblLabel1
        '
        Me.lblLabel1.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.lblLabel1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblLabel1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblLabel1.Location = New System.Drawing.Point(21, 7)
        Me.lblLabel1.Name = "lblLabel1"
        Me.lblLabel1.Size = New System.Drawing.Size(635, 109)
        Me.lblLabel1.TabIndex = 47
        Me.lblLabel1.Text = resources.GetString("lblLabel1.Text")
        '
        'tab2
        '
        Me.tab2.Controls.Add(Me.lblMonthly)
        Me.tab2.Controls.Add(Me.lblDaily)
        Me.tab2.Controls.Add(Me.chkVerify10)
        Me.tab2.Controls.Add(Me.lblLabel10)
        Me.tab2.Controls.Add(Me.chkVerify9)
        Me.tab2.Controls.Add(Me.lblLabel9)
        Me.tab2.Controls.Add(Me.chkVerify6)
        Me.tab2.Controls.Add(Me.lblLabel6)
        Me.tab2.Controls.Add(Me.chkVerify8)
        Me.tab2.Controls.Add(Me.lblLabel8)
        Me.tab2.Controls.Add(Me.chkVerify7)
        Me.tab2.Controls.Add(Me.lblLabel7)
        Me.tab2.Name = "tab2"
        Me.tab2.Size = New System.Drawing.Size(781, 455)
        Me.tab2.Text = "Daily / Monthly"
        '
        'lblMonthly
        '
        Me.lblMonthly.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!, System.Drawing.FontStyle.Bold)
        Me.lblMonthly.Appearance.ForeColor = System.Drawing.Color.DimGray
        Me.lblMonthly.Location = New System.Drawing.Point(302, 143)
        Me.lblMonthly.Name = "lblMonthly"
        Me.lblMonthly.Size = New System.Drawing.Size(70, 21)
        Me.lblMonthly.TabIndex = 78
        Me.lblMonthly.Text = "Monthly"
        '
        'lblDaily
        '
        Me.lblDaily.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!, System.Drawing.FontStyle.Bold)
        Me.lblDaily.Appearance.ForeColor = System.Drawing.Color.DimGray
        Me.lblDaily.Location = New System.Drawing.Point(313, 14)
        Me.lblDaily.Name = "lblDaily"
        Me.lblDaily.Size = New System.Drawing.Size(43, 21)
        Me.lblDaily.TabIndex = 77
        Me.lblDaily.Text = "Daily"
        '
        'chkVerify10
        '
        Me.chkVerify10.Location = New System.Drawing.Point(685, 394)
        Me.chkVerify10.MenuManager = Me.BarManager1
        Me.chkVerify10.Name = "chkVerify10"
        Me.chkVerify10.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.chkVerify10.Properties.Appearance.Options.UseFont = True
        Me.chkVerify10.Properties.Caption = "Verified"
        Me.chkVerify10.Size = New System.Drawing.Size(83, 26)
        Me.chkVerify10.TabIndex = 5
        Me.chkVerify10.Tag = "monthly4"
        '
        'lblLabel10
        '
        Me.lblLabel10.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.lblLabel10.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblLabel10.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblLabel10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblLabel10.Location = New System.Drawing.Point(22, 385)
        Me.lblLabel10.Name = "lblLabel10"
        Me.lblLabel10.Size = New System.Drawing.Size(539, 44)
        Me.lblLabel10.TabIndex = 75
        Me.lblLabel10.Text = "Check internal self-closing stop valve in the liquid discharge opening for leakag" & _
            "e (dead meter test)."
        '
        'chkVerify9
        '
        Me.chkVerify9.Location = New System.Drawing.Point(685, 318)
        Me.chkVerify9.MenuManager = Me.BarManager1
        Me.chkVerify9.Name = "chkVerify9"
        Me.chkVerify9.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.chkVerify9.Properties.Appearance.Options.UseFont = True
        Me.chkVerify9.Properties.Caption = "Verified"
        Me.chkVerify9.Size = New System.Drawing.Size(83, 26)
        Me.chkVerify9.TabIndex = 4
        Me.chkVerify9.Tag = "monthly3"
        '
        'lblLabel9
        '
        Me.lblLabel9.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.lblLabel9.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblLabel9.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblLabel9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblLabel9.Location = New System.Drawing.Point(22, 308)
        Me.lblLabel9.Name = "lblLabel9"
        Me.lblLabel9.Size = New System.Drawing.Size(539, 47)
        Me.lblLabel9.TabIndex = 73
        Me.lblLabel9.Text = "Actuate all emergency discharge control devices designed to close the internal sel" & _
            "f-closing stop valve."
        '
        'chkVerify6
        '
        Me.chkVerify6.Location = New System.Drawing.Point(685, 64)
        Me.chkVerify6.MenuManager = Me.BarManager1
        Me.chkVerify6.Name = "chkVerify6"
        Me.chkVerify6.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.chkVerify6.Properties.Appearance.Options.UseFont = True
        Me.chkVerify6.Properties.Caption = "Verified"
        Me.chkVerify6.Size = New System.Drawing.Size(83, 26)
        Me.chkVerify6.TabIndex = 1
        Me.chkVerify6.Tag = "daily"
        '
        'lblLabel6
        '
        Me.lblLabel6.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.lblLabel6.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblLabel6.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblLabel6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblLabel6.Location = New System.Drawing.Point(22, 46)
        Me.lblLabel6.Name = "lblLabel6"
        Me.lblLabel6.Size = New System.Drawing.Size(590, 62)
        Me.lblLabel6.TabIndex = 71
        Me.lblLabel6.Text = "For a truck so equipped, check that off-truck remoter mechanism is in good operat" & _
            "ing order within 18 hours of the first delivery of each day and from 150 feet fr" & _
            "om the vehicle."
        '
        'chkVerify8
        '
        Me.chkVerify8.Location = New System.Drawing.Point(685, 243)
        Me.chkVerify8.MenuManager = Me.BarManager1
        Me.chkVerify8.Name = "chkVerify8"
        Me.chkVerify8.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.chkVerify8.Properties.Appearance.Options.UseFont = True
        Me.chkVerify8.Properties.Caption = "Verified"
        Me.chkVerify8.Size = New System.Drawing.Size(83, 26)
        Me.chkVerify8.TabIndex = 3
        Me.chkVerify8.Tag = "monthly2"
        '
        'lblLabel8
        '
        Me.lblLabel8.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.lblLabel8.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblLabel8.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblLabel8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblLabel8.Location = New System.Drawing.Point(22, 234)
        Me.lblLabel8.Name = "lblLabel8"
        Me.lblLabel8.Size = New System.Drawing.Size(590, 44)
        Me.lblLabel8.TabIndex = 69
        Me.lblLabel8.Text = "Conduct visual inspection of piping system, including fusible elements and compon" & _
            "ents such as bolts, connection, and seals."
        '
        'chkVerify7
        '
        Me.chkVerify7.Location = New System.Drawing.Point(685, 178)
        Me.chkVerify7.MenuManager = Me.BarManager1
        Me.chkVerify7.Name = "chkVerify7"
        Me.chkVerify7.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.chkVerify7.Properties.Appearance.Options.UseFont = True
        Me.chkVerify7.Properties.Caption = "Verified"
        Me.chkVerify7.Size = New System.Drawing.Size(83, 26)
        Me.chkVerify7.TabIndex = 2
        Me.chkVerify7.Tag = "monthly1"
        '
        'lblLabel7
        '
        Me.lblLabel7.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.lblLabel7.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblLabel7.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblLabel7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblLabel7.Location = New System.Drawing.Point(22, 178)
        Me.lblLabel7.Name = "lblLabel7"
        Me.lblLabel7.Size = New System.Drawing.Size(590, 26)
        Me.lblLabel7.TabIndex = 67
        Me.lblLabel7.Text = "Inspect delivery hose assembly"
        '
        'LPPerTransferDailyMonthlyCheckList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 527)
        Me.Controls.Add(Me.tabSystemCheck)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.KeyPreview = True
        Me.LookAndFeel.SkinName = "Dashboard Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "LPPerTransferDailyMonthlyCheckList"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "LP Per Transfer Daily/Monthly Check List"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tabSystemCheck, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabSystemCheck.ResumeLayout(False)
        Me.tab1.ResumeLayout(False)
        CType(Me.chkVerify5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkVerify4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkVerify3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkVerify2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkVerify1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tab2.ResumeLayout(False)
        Me.tab2.PerformLayout()
        CType(Me.chkVerify10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkVerify9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkVerify6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkVerify8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkVerify7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents btnClose As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnSave As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents lblVersion As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents lblCopyright As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents btnUndo As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents tabSystemCheck As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents tab1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tab2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents btnPerTransfer As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnDailyMonthly As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents lblLabel3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblLabel2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblLabel1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkVerify3 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkVerify2 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkVerify1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lblMonthly As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDaily As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkVerify10 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lblLabel10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkVerify9 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lblLabel9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkVerify6 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lblLabel6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkVerify8 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lblLabel8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkVerify7 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lblLabel7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkVerify5 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lblLabel5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkVerify4 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lblLabel4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnHelp As DevExpress.XtraBars.BarLargeButtonItem
End Class
