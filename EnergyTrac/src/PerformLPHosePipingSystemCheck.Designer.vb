Partial Class PerformLPHosePipingSystemCheck
    Inherits _Base

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager
        Me.Bar1 = New DevExpress.XtraBars.Bar
        Me.btnSave = New DevExpress.XtraBars.BarLargeButtonItem
        Me.btnUndo = New DevExpress.XtraBars.BarLargeButtonItem
        Me.btnPage1 = New DevExpress.XtraBars.BarLargeButtonItem
        Me.btnPage2 = New DevExpress.XtraBars.BarLargeButtonItem
        Me.btnPage3 = New DevExpress.XtraBars.BarLargeButtonItem
        Me.btnClose = New DevExpress.XtraBars.BarLargeButtonItem
        Me.btnhelp = New DevExpress.XtraBars.BarLargeButtonItem
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl
        Me.lblVersion = New DevExpress.XtraBars.BarStaticItem
        Me.lblCopyright = New DevExpress.XtraBars.BarStaticItem
        Me.lblHoseAssembly = New DevExpress.XtraEditors.LabelControl
        Me.txtHoseAssemblyIdNumber = New DevExpress.XtraEditors.TextEdit
        Me.tabSystemCheck = New DevExpress.XtraTab.XtraTabControl
        Me.tab1 = New DevExpress.XtraTab.XtraTabPage
        Me.txtExplain07 = New DevExpress.XtraEditors.TextEdit
        Me.txtExplain06 = New DevExpress.XtraEditors.TextEdit
        Me.txtExplain05 = New DevExpress.XtraEditors.TextEdit
        Me.txtExplain04 = New DevExpress.XtraEditors.TextEdit
        Me.txtExplain03 = New DevExpress.XtraEditors.TextEdit
        Me.txtExplain02 = New DevExpress.XtraEditors.TextEdit
        Me.txtExplain01 = New DevExpress.XtraEditors.TextEdit
        Me.btnDayPrevious = New DevExpress.XtraEditors.SimpleButton
        Me.btnDayNext = New DevExpress.XtraEditors.SimpleButton
        Me.txtDateTested = New DevExpress.XtraEditors.TextEdit
        Me.lblLine1 = New DevExpress.XtraEditors.LabelControl
        Me.lblLabel07 = New DevExpress.XtraEditors.LabelControl
        Me.radOkDefect07 = New DevExpress.XtraEditors.RadioGroup
        Me.lblLabel06 = New DevExpress.XtraEditors.LabelControl
        Me.radOkDefect06 = New DevExpress.XtraEditors.RadioGroup
        Me.lblLabel05 = New DevExpress.XtraEditors.LabelControl
        Me.radOkDefect05 = New DevExpress.XtraEditors.RadioGroup
        Me.lblLabel04 = New DevExpress.XtraEditors.LabelControl
        Me.radOkDefect04 = New DevExpress.XtraEditors.RadioGroup
        Me.lblLabel03 = New DevExpress.XtraEditors.LabelControl
        Me.radOkDefect03 = New DevExpress.XtraEditors.RadioGroup
        Me.lblLabel02 = New DevExpress.XtraEditors.LabelControl
        Me.radOkDefect02 = New DevExpress.XtraEditors.RadioGroup
        Me.lblLabel01 = New DevExpress.XtraEditors.LabelControl
        Me.radOkDefect01 = New DevExpress.XtraEditors.RadioGroup
        Me.lblTruckTankNumber = New DevExpress.XtraEditors.LabelControl
        Me.txtTruckTankNumber = New DevExpress.XtraEditors.TextEdit
        Me.lblDateTested = New DevExpress.XtraEditors.LabelControl
        Me.tab2 = New DevExpress.XtraTab.XtraTabPage
        Me.txtExplain15 = New DevExpress.XtraEditors.TextEdit
        Me.txtExplain14 = New DevExpress.XtraEditors.TextEdit
        Me.txtExplain13 = New DevExpress.XtraEditors.TextEdit
        Me.txtExplain12 = New DevExpress.XtraEditors.TextEdit
        Me.txtExplain11 = New DevExpress.XtraEditors.TextEdit
        Me.txtExplain10 = New DevExpress.XtraEditors.TextEdit
        Me.txtExplain09 = New DevExpress.XtraEditors.TextEdit
        Me.txtExplain08 = New DevExpress.XtraEditors.TextEdit
        Me.lblLabel08 = New DevExpress.XtraEditors.LabelControl
        Me.radOkDefect08 = New DevExpress.XtraEditors.RadioGroup
        Me.lblLabel09 = New DevExpress.XtraEditors.LabelControl
        Me.radOkDefect09 = New DevExpress.XtraEditors.RadioGroup
        Me.lblLabel15 = New DevExpress.XtraEditors.LabelControl
        Me.radOkDefect15 = New DevExpress.XtraEditors.RadioGroup
        Me.lblLabel14 = New DevExpress.XtraEditors.LabelControl
        Me.radOkDefect14 = New DevExpress.XtraEditors.RadioGroup
        Me.lblLabel13 = New DevExpress.XtraEditors.LabelControl
        Me.radOkDefect13 = New DevExpress.XtraEditors.RadioGroup
        Me.lblLabel12 = New DevExpress.XtraEditors.LabelControl
        Me.radOkDefect12 = New DevExpress.XtraEditors.RadioGroup
        Me.lblLabel11 = New DevExpress.XtraEditors.LabelControl
        Me.radOkDefect11 = New DevExpress.XtraEditors.RadioGroup
        Me.lblLabel10 = New DevExpress.XtraEditors.LabelControl
        Me.radOkDefect10 = New DevExpress.XtraEditors.RadioGroup
        Me.tab3 = New DevExpress.XtraTab.XtraTabPage
        Me.txtExplain19 = New DevExpress.XtraEditors.TextEdit
        Me.txtExplain20 = New DevExpress.XtraEditors.TextEdit
        Me.txtExplain21 = New DevExpress.XtraEditors.TextEdit
        Me.txtExplain22 = New DevExpress.XtraEditors.TextEdit
        Me.txtExplain18 = New DevExpress.XtraEditors.TextEdit
        Me.txtExplain17 = New DevExpress.XtraEditors.TextEdit
        Me.txtExplain16 = New DevExpress.XtraEditors.TextEdit
        Me.lblLine2 = New DevExpress.XtraEditors.LabelControl
        Me.lblLabel18 = New DevExpress.XtraEditors.LabelControl
        Me.radOkDefect18 = New DevExpress.XtraEditors.RadioGroup
        Me.lblLabel17 = New DevExpress.XtraEditors.LabelControl
        Me.radOkDefect17 = New DevExpress.XtraEditors.RadioGroup
        Me.lblLabel16 = New DevExpress.XtraEditors.LabelControl
        Me.radOkDefect16 = New DevExpress.XtraEditors.RadioGroup
        Me.lblLabel22 = New DevExpress.XtraEditors.LabelControl
        Me.radOkDefect22 = New DevExpress.XtraEditors.RadioGroup
        Me.lblLabel21 = New DevExpress.XtraEditors.LabelControl
        Me.radOkDefect21 = New DevExpress.XtraEditors.RadioGroup
        Me.lblLabel20 = New DevExpress.XtraEditors.LabelControl
        Me.radOkDefect20 = New DevExpress.XtraEditors.RadioGroup
        Me.lblLabel19 = New DevExpress.XtraEditors.LabelControl
        Me.radOkDefect19 = New DevExpress.XtraEditors.RadioGroup
        Me.lblOtherCargoTank = New DevExpress.XtraEditors.LabelControl
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHoseAssemblyIdNumber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tabSystemCheck, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabSystemCheck.SuspendLayout()
        Me.tab1.SuspendLayout()
        CType(Me.txtExplain07.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtExplain06.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtExplain05.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtExplain04.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtExplain03.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtExplain02.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtExplain01.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDateTested.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.radOkDefect07.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.radOkDefect06.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.radOkDefect05.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.radOkDefect04.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.radOkDefect03.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.radOkDefect02.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.radOkDefect01.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTruckTankNumber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tab2.SuspendLayout()
        CType(Me.txtExplain15.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtExplain14.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtExplain13.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtExplain12.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtExplain11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtExplain10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtExplain09.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtExplain08.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.radOkDefect08.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.radOkDefect09.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.radOkDefect15.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.radOkDefect14.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.radOkDefect13.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.radOkDefect12.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.radOkDefect11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.radOkDefect10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tab3.SuspendLayout()
        CType(Me.txtExplain19.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtExplain20.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtExplain21.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtExplain22.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtExplain18.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtExplain17.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtExplain16.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.radOkDefect18.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.radOkDefect17.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.radOkDefect16.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.radOkDefect22.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.radOkDefect21.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.radOkDefect20.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.radOkDefect19.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnClose, Me.btnSave, Me.lblVersion, Me.lblCopyright, Me.btnUndo, Me.btnPage1, Me.btnPage2, Me.btnPage3, Me.btnhelp})
        Me.BarManager1.MaxItemId = 10
        '
        'Bar1
        '
        Me.Bar1.BarItemHorzIndent = 15
        Me.Bar1.BarItemVertIndent = 5
        Me.Bar1.BarName = "Tools"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnSave, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnUndo), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPage1, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPage2), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPage3), New DevExpress.XtraBars.LinkPersistInfo(Me.btnClose, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnhelp, True)})
        Me.Bar1.OptionsBar.AllowQuickCustomization = False
        Me.Bar1.OptionsBar.DrawDragBorder = False
        Me.Bar1.OptionsBar.UseWholeRow = True
        Me.Bar1.Text = "Tools"
        '
        'btnSave
        '
        Me.btnSave.Caption = "Save"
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
        'btnPage1
        '
        Me.btnPage1.Caption = "Page 1"
        Me.btnPage1.Id = 6
        Me.btnPage1.LargeGlyph = My.Resources.Resources.Page
        Me.btnPage1.Name = "btnPage1"
        '
        'btnPage2
        '
        Me.btnPage2.Caption = "Page 2"
        Me.btnPage2.Id = 7
        Me.btnPage2.LargeGlyph = My.Resources.Resources.Page
        Me.btnPage2.Name = "btnPage2"
        '
        'btnPage3
        '
        Me.btnPage3.Caption = "Page 3"
        Me.btnPage3.Id = 8
        Me.btnPage3.LargeGlyph = My.Resources.Resources.Page
        Me.btnPage3.Name = "btnPage3"
        '
        'btnClose
        '
        Me.btnClose.Caption = "Close"
        Me.btnClose.Id = 0
        Me.btnClose.LargeGlyph = My.Resources.Resources.Close
        Me.btnClose.Name = "btnClose"
        '
        'btnhelp
        '
        Me.btnhelp.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.btnhelp.Caption = "Help"
        Me.btnhelp.Glyph = My.Resources.Resources.Help
        Me.btnhelp.Id = 9
        Me.btnhelp.Name = "btnhelp"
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
        Me.lblCopyright.Caption = "© Northwind Labs, a Fabrikam company"
        Me.lblCopyright.Id = 4
        Me.lblCopyright.Name = "lblCopyright"
        Me.lblCopyright.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'lblHoseAssembly
        '
        Me.lblHoseAssembly.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.lblHoseAssembly.Location = New System.Drawing.Point(20, 15)
        Me.lblHoseAssembly.Name = "lblHoseAssembly"
        Me.lblHoseAssembly.Size = New System.Drawing.Size(278, 21)
        Me.lblHoseAssembly.TabIndex = 41
        Me.lblHoseAssembly.Text = "Hose Assembly Identification Number"
        '
        'txtHoseAssemblyIdNumber
        '
        Me.txtHoseAssemblyIdNumber.EditValue = ""
        Me.txtHoseAssemblyIdNumber.Location = New System.Drawing.Point(340, 10)
        Me.txtHoseAssemblyIdNumber.MenuManager = Me.BarManager1
        Me.txtHoseAssemblyIdNumber.Name = "txtHoseAssemblyIdNumber"
        Me.txtHoseAssemblyIdNumber.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.txtHoseAssemblyIdNumber.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtHoseAssemblyIdNumber.Properties.Appearance.Options.UseFont = True
        Me.txtHoseAssemblyIdNumber.Properties.Appearance.Options.UseForeColor = True
        Me.txtHoseAssemblyIdNumber.Properties.AutoHeight = False
        Me.txtHoseAssemblyIdNumber.Size = New System.Drawing.Size(106, 29)
        Me.txtHoseAssemblyIdNumber.TabIndex = 1
        Me.txtHoseAssemblyIdNumber.Tag = "hoseidnum"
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
        Me.tabSystemCheck.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tab1, Me.tab2, Me.tab3})
        Me.tabSystemCheck.TabPageWidth = 75
        '
        'tab1
        '
        Me.tab1.Controls.Add(Me.txtExplain07)
        Me.tab1.Controls.Add(Me.txtExplain06)
        Me.tab1.Controls.Add(Me.txtExplain05)
        Me.tab1.Controls.Add(Me.txtExplain04)
        Me.tab1.Controls.Add(Me.txtExplain03)
        Me.tab1.Controls.Add(Me.txtExplain02)
        Me.tab1.Controls.Add(Me.txtExplain01)
        Me.tab1.Controls.Add(Me.btnDayPrevious)
        Me.tab1.Controls.Add(Me.btnDayNext)
        Me.tab1.Controls.Add(Me.txtDateTested)
        Me.tab1.Controls.Add(Me.lblLine1)
        Me.tab1.Controls.Add(Me.lblLabel07)
        Me.tab1.Controls.Add(Me.radOkDefect07)
        Me.tab1.Controls.Add(Me.lblLabel06)
        Me.tab1.Controls.Add(Me.radOkDefect06)
        Me.tab1.Controls.Add(Me.lblLabel05)
        Me.tab1.Controls.Add(Me.radOkDefect05)
        Me.tab1.Controls.Add(Me.lblLabel04)
        Me.tab1.Controls.Add(Me.radOkDefect04)
        Me.tab1.Controls.Add(Me.lblLabel03)
        Me.tab1.Controls.Add(Me.radOkDefect03)
        Me.tab1.Controls.Add(Me.lblLabel02)
        Me.tab1.Controls.Add(Me.radOkDefect02)
        Me.tab1.Controls.Add(Me.lblLabel01)
        Me.tab1.Controls.Add(Me.radOkDefect01)
        Me.tab1.Controls.Add(Me.lblTruckTankNumber)
        Me.tab1.Controls.Add(Me.txtTruckTankNumber)
        Me.tab1.Controls.Add(Me.lblDateTested)
        Me.tab1.Controls.Add(Me.lblHoseAssembly)
        Me.tab1.Controls.Add(Me.txtHoseAssemblyIdNumber)
        Me.tab1.Name = "tab1"
        Me.tab1.Size = New System.Drawing.Size(781, 455)
        Me.tab1.Text = "Page 1"
        '
        'txtExplain07
        '
        Me.txtExplain07.Location = New System.Drawing.Point(20, 425)
        Me.txtExplain07.MenuManager = Me.BarManager1
        Me.txtExplain07.Name = "txtExplain07"
        Me.txtExplain07.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtExplain07.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtExplain07.Properties.Appearance.Options.UseFont = True
        Me.txtExplain07.Properties.Appearance.Options.UseForeColor = True
        Me.txtExplain07.Properties.AutoHeight = False
        Me.txtExplain07.Size = New System.Drawing.Size(579, 23)
        Me.txtExplain07.TabIndex = 16
        Me.txtExplain07.Tag = "delhose7ex"
        Me.txtExplain07.Visible = False
        '
        'txtExplain06
        '
        Me.txtExplain06.Location = New System.Drawing.Point(20, 358)
        Me.txtExplain06.MenuManager = Me.BarManager1
        Me.txtExplain06.Name = "txtExplain06"
        Me.txtExplain06.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtExplain06.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtExplain06.Properties.Appearance.Options.UseFont = True
        Me.txtExplain06.Properties.Appearance.Options.UseForeColor = True
        Me.txtExplain06.Properties.AutoHeight = False
        Me.txtExplain06.Size = New System.Drawing.Size(579, 23)
        Me.txtExplain06.TabIndex = 14
        Me.txtExplain06.Tag = "delhose6ex"
        Me.txtExplain06.Visible = False
        '
        'txtExplain05
        '
        Me.txtExplain05.Location = New System.Drawing.Point(20, 313)
        Me.txtExplain05.MenuManager = Me.BarManager1
        Me.txtExplain05.Name = "txtExplain05"
        Me.txtExplain05.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtExplain05.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtExplain05.Properties.Appearance.Options.UseFont = True
        Me.txtExplain05.Properties.Appearance.Options.UseForeColor = True
        Me.txtExplain05.Properties.AutoHeight = False
        Me.txtExplain05.Size = New System.Drawing.Size(579, 23)
        Me.txtExplain05.TabIndex = 17
        Me.txtExplain05.Tag = "delhose5ex"
        Me.txtExplain05.Visible = False
        '
        'txtExplain04
        '
        Me.txtExplain04.Location = New System.Drawing.Point(20, 267)
        Me.txtExplain04.MenuManager = Me.BarManager1
        Me.txtExplain04.Name = "txtExplain04"
        Me.txtExplain04.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtExplain04.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtExplain04.Properties.Appearance.Options.UseFont = True
        Me.txtExplain04.Properties.Appearance.Options.UseForeColor = True
        Me.txtExplain04.Properties.AutoHeight = False
        Me.txtExplain04.Size = New System.Drawing.Size(579, 23)
        Me.txtExplain04.TabIndex = 18
        Me.txtExplain04.Tag = "delhose4ex"
        Me.txtExplain04.Visible = False
        '
        'txtExplain03
        '
        Me.txtExplain03.Location = New System.Drawing.Point(20, 222)
        Me.txtExplain03.MenuManager = Me.BarManager1
        Me.txtExplain03.Name = "txtExplain03"
        Me.txtExplain03.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtExplain03.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtExplain03.Properties.Appearance.Options.UseFont = True
        Me.txtExplain03.Properties.Appearance.Options.UseForeColor = True
        Me.txtExplain03.Properties.AutoHeight = False
        Me.txtExplain03.Size = New System.Drawing.Size(579, 23)
        Me.txtExplain03.TabIndex = 71
        Me.txtExplain03.Tag = "delhose3ex"
        Me.txtExplain03.Visible = False
        '
        'txtExplain02
        '
        Me.txtExplain02.Location = New System.Drawing.Point(20, 173)
        Me.txtExplain02.MenuManager = Me.BarManager1
        Me.txtExplain02.Name = "txtExplain02"
        Me.txtExplain02.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtExplain02.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtExplain02.Properties.Appearance.Options.UseFont = True
        Me.txtExplain02.Properties.Appearance.Options.UseForeColor = True
        Me.txtExplain02.Properties.AutoHeight = False
        Me.txtExplain02.Size = New System.Drawing.Size(579, 23)
        Me.txtExplain02.TabIndex = 70
        Me.txtExplain02.Tag = "delhose2ex"
        Me.txtExplain02.Visible = False
        '
        'txtExplain01
        '
        Me.txtExplain01.Location = New System.Drawing.Point(20, 128)
        Me.txtExplain01.MenuManager = Me.BarManager1
        Me.txtExplain01.Name = "txtExplain01"
        Me.txtExplain01.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtExplain01.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtExplain01.Properties.Appearance.Options.UseFont = True
        Me.txtExplain01.Properties.Appearance.Options.UseForeColor = True
        Me.txtExplain01.Properties.AutoHeight = False
        Me.txtExplain01.Size = New System.Drawing.Size(579, 23)
        Me.txtExplain01.TabIndex = 69
        Me.txtExplain01.Tag = "delhose1ex"
        Me.txtExplain01.Visible = False
        '
        'btnDayPrevious
        '
        Me.btnDayPrevious.Image = My.Resources.Resources.DayPrevious
        Me.btnDayPrevious.Location = New System.Drawing.Point(303, 54)
        Me.btnDayPrevious.Name = "btnDayPrevious"
        Me.btnDayPrevious.Size = New System.Drawing.Size(31, 29)
        Me.btnDayPrevious.TabIndex = 68
        Me.btnDayPrevious.ToolTip = "Previous Day"
        '
        'btnDayNext
        '
        Me.btnDayNext.Image = My.Resources.Resources.DayNext
        Me.btnDayNext.Location = New System.Drawing.Point(452, 54)
        Me.btnDayNext.Name = "btnDayNext"
        Me.btnDayNext.Size = New System.Drawing.Size(31, 29)
        Me.btnDayNext.TabIndex = 67
        Me.btnDayNext.ToolTip = "Next Day"
        '
        'txtDateTested
        '
        Me.txtDateTested.EditValue = ""
        Me.txtDateTested.Location = New System.Drawing.Point(340, 54)
        Me.txtDateTested.MenuManager = Me.BarManager1
        Me.txtDateTested.Name = "txtDateTested"
        Me.txtDateTested.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.txtDateTested.Properties.Appearance.Options.UseFont = True
        Me.txtDateTested.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDateTested.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDateTested.Properties.AutoHeight = False
        Me.txtDateTested.Properties.Mask.EditMask = "d"
        Me.txtDateTested.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTime
        Me.txtDateTested.Size = New System.Drawing.Size(106, 29)
        Me.txtDateTested.TabIndex = 3
        Me.txtDateTested.Tag = "hosedate"
        '
        'lblLine1
        '
        Me.lblLine1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblLine1.LineColor = System.Drawing.Color.Gray
        Me.lblLine1.LineLocation = DevExpress.XtraEditors.LineLocation.Bottom
        Me.lblLine1.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.Horizontal
        Me.lblLine1.LineVisible = True
        Me.lblLine1.Location = New System.Drawing.Point(20, 91)
        Me.lblLine1.Name = "lblLine1"
        Me.lblLine1.Size = New System.Drawing.Size(747, 6)
        Me.lblLine1.TabIndex = 64
        '
        'lblLabel07
        '
        Me.lblLabel07.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.lblLabel07.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblLabel07.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblLabel07.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblLabel07.Location = New System.Drawing.Point(20, 382)
        Me.lblLabel07.Name = "lblLabel07"
        Me.lblLabel07.Size = New System.Drawing.Size(564, 43)
        Me.lblLabel07.TabIndex = 59
        Me.lblLabel07.Text = "Loose, severely corroded or missing bolts or fastening on bolted hose coupling as" & _
            "semblies"
        '
        'radOkDefect07
        '
        Me.radOkDefect07.Location = New System.Drawing.Point(625, 391)
        Me.radOkDefect07.MenuManager = Me.BarManager1
        Me.radOkDefect07.Name = "radOkDefect07"
        Me.radOkDefect07.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.radOkDefect07.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.radOkDefect07.Properties.Appearance.Options.UseBackColor = True
        Me.radOkDefect07.Properties.Appearance.Options.UseFont = True
        Me.radOkDefect07.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.radOkDefect07.Properties.Columns = 2
        Me.radOkDefect07.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Ok"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Defect")})
        Me.radOkDefect07.Size = New System.Drawing.Size(137, 25)
        Me.radOkDefect07.TabIndex = 58
        Me.radOkDefect07.Tag = "delhose7o"
        '
        'lblLabel06
        '
        Me.lblLabel06.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.lblLabel06.Location = New System.Drawing.Point(20, 336)
        Me.lblLabel06.Name = "lblLabel06"
        Me.lblLabel06.Size = New System.Drawing.Size(401, 21)
        Me.lblLabel06.TabIndex = 57
        Me.lblLabel06.Text = "Damaged, slipping or excessively worn hose couplings"
        '
        'radOkDefect06
        '
        Me.radOkDefect06.Location = New System.Drawing.Point(625, 336)
        Me.radOkDefect06.MenuManager = Me.BarManager1
        Me.radOkDefect06.Name = "radOkDefect06"
        Me.radOkDefect06.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.radOkDefect06.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.radOkDefect06.Properties.Appearance.Options.UseBackColor = True
        Me.radOkDefect06.Properties.Appearance.Options.UseFont = True
        Me.radOkDefect06.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.radOkDefect06.Properties.Columns = 2
        Me.radOkDefect06.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Ok"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Defect")})
        Me.radOkDefect06.Size = New System.Drawing.Size(137, 25)
        Me.radOkDefect06.TabIndex = 56
        Me.radOkDefect06.Tag = "delhose6o"
        '
        'lblLabel05
        '
        Me.lblLabel05.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.lblLabel05.Location = New System.Drawing.Point(20, 290)
        Me.lblLabel05.Name = "lblLabel05"
        Me.lblLabel05.Size = New System.Drawing.Size(154, 21)
        Me.lblLabel05.TabIndex = 55
        Me.lblLabel05.Text = "Loose outer covering"
        '
        'radOkDefect05
        '
        Me.radOkDefect05.Location = New System.Drawing.Point(625, 290)
        Me.radOkDefect05.MenuManager = Me.BarManager1
        Me.radOkDefect05.Name = "radOkDefect05"
        Me.radOkDefect05.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.radOkDefect05.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.radOkDefect05.Properties.Appearance.Options.UseBackColor = True
        Me.radOkDefect05.Properties.Appearance.Options.UseFont = True
        Me.radOkDefect05.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.radOkDefect05.Properties.Columns = 2
        Me.radOkDefect05.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Ok"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Defect")})
        Me.radOkDefect05.Size = New System.Drawing.Size(137, 25)
        Me.radOkDefect05.TabIndex = 54
        Me.radOkDefect05.Tag = "delhose5o"
        '
        'lblLabel04
        '
        Me.lblLabel04.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.lblLabel04.Location = New System.Drawing.Point(20, 244)
        Me.lblLabel04.Name = "lblLabel04"
        Me.lblLabel04.Size = New System.Drawing.Size(260, 21)
        Me.lblLabel04.TabIndex = 53
        Me.lblLabel04.Text = "Bulging spots when under pressure"
        '
        'radOkDefect04
        '
        Me.radOkDefect04.Location = New System.Drawing.Point(625, 244)
        Me.radOkDefect04.MenuManager = Me.BarManager1
        Me.radOkDefect04.Name = "radOkDefect04"
        Me.radOkDefect04.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.radOkDefect04.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.radOkDefect04.Properties.Appearance.Options.UseBackColor = True
        Me.radOkDefect04.Properties.Appearance.Options.UseFont = True
        Me.radOkDefect04.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.radOkDefect04.Properties.Columns = 2
        Me.radOkDefect04.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Ok"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Defect")})
        Me.radOkDefect04.Size = New System.Drawing.Size(137, 25)
        Me.radOkDefect04.TabIndex = 52
        Me.radOkDefect04.Tag = "delhose4o"
        '
        'lblLabel03
        '
        Me.lblLabel03.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.lblLabel03.Location = New System.Drawing.Point(20, 198)
        Me.lblLabel03.Name = "lblLabel03"
        Me.lblLabel03.Size = New System.Drawing.Size(235, 21)
        Me.lblLabel03.TabIndex = 51
        Me.lblLabel03.Text = "Soft spots when under pressure"
        '
        'radOkDefect03
        '
        Me.radOkDefect03.Location = New System.Drawing.Point(625, 198)
        Me.radOkDefect03.MenuManager = Me.BarManager1
        Me.radOkDefect03.Name = "radOkDefect03"
        Me.radOkDefect03.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.radOkDefect03.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.radOkDefect03.Properties.Appearance.Options.UseBackColor = True
        Me.radOkDefect03.Properties.Appearance.Options.UseFont = True
        Me.radOkDefect03.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.radOkDefect03.Properties.Columns = 2
        Me.radOkDefect03.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Ok"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Defect")})
        Me.radOkDefect03.Size = New System.Drawing.Size(137, 25)
        Me.radOkDefect03.TabIndex = 50
        Me.radOkDefect03.Tag = "delhose3o"
        '
        'lblLabel02
        '
        Me.lblLabel02.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.lblLabel02.Location = New System.Drawing.Point(20, 152)
        Me.lblLabel02.Name = "lblLabel02"
        Me.lblLabel02.Size = New System.Drawing.Size(434, 21)
        Me.lblLabel02.TabIndex = 49
        Me.lblLabel02.Text = "Wire braid reinforcement that has been kinked or flattened"
        '
        'radOkDefect02
        '
        Me.radOkDefect02.Location = New System.Drawing.Point(625, 152)
        Me.radOkDefect02.MenuManager = Me.BarManager1
        Me.radOkDefect02.Name = "radOkDefect02"
        Me.radOkDefect02.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.radOkDefect02.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.radOkDefect02.Properties.Appearance.Options.UseBackColor = True
        Me.radOkDefect02.Properties.Appearance.Options.UseFont = True
        Me.radOkDefect02.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.radOkDefect02.Properties.Columns = 2
        Me.radOkDefect02.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Ok"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Defect")})
        Me.radOkDefect02.Size = New System.Drawing.Size(137, 25)
        Me.radOkDefect02.TabIndex = 48
        Me.radOkDefect02.Tag = "delhose2o"
        '
        'lblLabel01
        '
        Me.lblLabel01.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.lblLabel01.Location = New System.Drawing.Point(20, 106)
        Me.lblLabel01.Name = "lblLabel01"
        Me.lblLabel01.Size = New System.Drawing.Size(433, 21)
        Me.lblLabel01.TabIndex = 47
        Me.lblLabel01.Text = "Damage to the hose cover that exposes the reinforcement"
        '
        'radOkDefect01
        '
        Me.radOkDefect01.Location = New System.Drawing.Point(625, 106)
        Me.radOkDefect01.MenuManager = Me.BarManager1
        Me.radOkDefect01.Name = "radOkDefect01"
        Me.radOkDefect01.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.radOkDefect01.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.radOkDefect01.Properties.Appearance.Options.UseBackColor = True
        Me.radOkDefect01.Properties.Appearance.Options.UseFont = True
        Me.radOkDefect01.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.radOkDefect01.Properties.Columns = 2
        Me.radOkDefect01.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Ok"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Defect")})
        Me.radOkDefect01.Size = New System.Drawing.Size(137, 25)
        Me.radOkDefect01.TabIndex = 46
        Me.radOkDefect01.Tag = "delhose1o"
        '
        'lblTruckTankNumber
        '
        Me.lblTruckTankNumber.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.lblTruckTankNumber.Location = New System.Drawing.Point(471, 15)
        Me.lblTruckTankNumber.Name = "lblTruckTankNumber"
        Me.lblTruckTankNumber.Size = New System.Drawing.Size(157, 21)
        Me.lblTruckTankNumber.TabIndex = 45
        Me.lblTruckTankNumber.Text = "Truck / Tank Number"
        '
        'txtTruckTankNumber
        '
        Me.txtTruckTankNumber.EditValue = ""
        Me.txtTruckTankNumber.Location = New System.Drawing.Point(634, 10)
        Me.txtTruckTankNumber.MenuManager = Me.BarManager1
        Me.txtTruckTankNumber.Name = "txtTruckTankNumber"
        Me.txtTruckTankNumber.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.txtTruckTankNumber.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtTruckTankNumber.Properties.Appearance.Options.UseFont = True
        Me.txtTruckTankNumber.Properties.Appearance.Options.UseForeColor = True
        Me.txtTruckTankNumber.Properties.AutoHeight = False
        Me.txtTruckTankNumber.Size = New System.Drawing.Size(108, 29)
        Me.txtTruckTankNumber.TabIndex = 2
        Me.txtTruckTankNumber.Tag = "trcktnknum"
        '
        'lblDateTested
        '
        Me.lblDateTested.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.lblDateTested.Location = New System.Drawing.Point(20, 59)
        Me.lblDateTested.Name = "lblDateTested"
        Me.lblDateTested.Size = New System.Drawing.Size(271, 21)
        Me.lblDateTested.TabIndex = 43
        Me.lblDateTested.Text = "Date Hose was Assembled && Tested"
        '
        'tab2
        '
        Me.tab2.Controls.Add(Me.txtExplain15)
        Me.tab2.Controls.Add(Me.txtExplain14)
        Me.tab2.Controls.Add(Me.txtExplain13)
        Me.tab2.Controls.Add(Me.txtExplain12)
        Me.tab2.Controls.Add(Me.txtExplain11)
        Me.tab2.Controls.Add(Me.txtExplain10)
        Me.tab2.Controls.Add(Me.txtExplain09)
        Me.tab2.Controls.Add(Me.txtExplain08)
        Me.tab2.Controls.Add(Me.lblLabel08)
        Me.tab2.Controls.Add(Me.radOkDefect08)
        Me.tab2.Controls.Add(Me.lblLabel09)
        Me.tab2.Controls.Add(Me.radOkDefect09)
        Me.tab2.Controls.Add(Me.lblLabel15)
        Me.tab2.Controls.Add(Me.radOkDefect15)
        Me.tab2.Controls.Add(Me.lblLabel14)
        Me.tab2.Controls.Add(Me.radOkDefect14)
        Me.tab2.Controls.Add(Me.lblLabel13)
        Me.tab2.Controls.Add(Me.radOkDefect13)
        Me.tab2.Controls.Add(Me.lblLabel12)
        Me.tab2.Controls.Add(Me.radOkDefect12)
        Me.tab2.Controls.Add(Me.lblLabel11)
        Me.tab2.Controls.Add(Me.radOkDefect11)
        Me.tab2.Controls.Add(Me.lblLabel10)
        Me.tab2.Controls.Add(Me.radOkDefect10)
        Me.tab2.Name = "tab2"
        Me.tab2.Size = New System.Drawing.Size(781, 455)
        Me.tab2.Text = "Page 2"
        '
        'txtExplain15
        '
        Me.txtExplain15.Location = New System.Drawing.Point(20, 421)
        Me.txtExplain15.MenuManager = Me.BarManager1
        Me.txtExplain15.Name = "txtExplain15"
        Me.txtExplain15.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtExplain15.Properties.Appearance.Options.UseFont = True
        Me.txtExplain15.Size = New System.Drawing.Size(579, 24)
        Me.txtExplain15.TabIndex = 93
        Me.txtExplain15.Tag = "piping6exp"
        Me.txtExplain15.Visible = False
        '
        'txtExplain14
        '
        Me.txtExplain14.Location = New System.Drawing.Point(20, 377)
        Me.txtExplain14.MenuManager = Me.BarManager1
        Me.txtExplain14.Name = "txtExplain14"
        Me.txtExplain14.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtExplain14.Properties.Appearance.Options.UseFont = True
        Me.txtExplain14.Size = New System.Drawing.Size(579, 24)
        Me.txtExplain14.TabIndex = 92
        Me.txtExplain14.Tag = "piping5exp"
        Me.txtExplain14.Visible = False
        '
        'txtExplain13
        '
        Me.txtExplain13.Location = New System.Drawing.Point(20, 326)
        Me.txtExplain13.MenuManager = Me.BarManager1
        Me.txtExplain13.Name = "txtExplain13"
        Me.txtExplain13.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtExplain13.Properties.Appearance.Options.UseFont = True
        Me.txtExplain13.Size = New System.Drawing.Size(579, 24)
        Me.txtExplain13.TabIndex = 91
        Me.txtExplain13.Tag = "piping4exp"
        Me.txtExplain13.Visible = False
        '
        'txtExplain12
        '
        Me.txtExplain12.Location = New System.Drawing.Point(20, 258)
        Me.txtExplain12.MenuManager = Me.BarManager1
        Me.txtExplain12.Name = "txtExplain12"
        Me.txtExplain12.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtExplain12.Properties.Appearance.Options.UseFont = True
        Me.txtExplain12.Size = New System.Drawing.Size(579, 24)
        Me.txtExplain12.TabIndex = 90
        Me.txtExplain12.Tag = "piping3exp"
        Me.txtExplain12.Visible = False
        '
        'txtExplain11
        '
        Me.txtExplain11.Location = New System.Drawing.Point(20, 203)
        Me.txtExplain11.MenuManager = Me.BarManager1
        Me.txtExplain11.Name = "txtExplain11"
        Me.txtExplain11.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtExplain11.Properties.Appearance.Options.UseFont = True
        Me.txtExplain11.Size = New System.Drawing.Size(579, 24)
        Me.txtExplain11.TabIndex = 89
        Me.txtExplain11.Tag = "piping2exp"
        Me.txtExplain11.Visible = False
        '
        'txtExplain10
        '
        Me.txtExplain10.Location = New System.Drawing.Point(20, 135)
        Me.txtExplain10.MenuManager = Me.BarManager1
        Me.txtExplain10.Name = "txtExplain10"
        Me.txtExplain10.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtExplain10.Properties.Appearance.Options.UseFont = True
        Me.txtExplain10.Size = New System.Drawing.Size(579, 24)
        Me.txtExplain10.TabIndex = 88
        Me.txtExplain10.Tag = "piping1exp"
        Me.txtExplain10.Visible = False
        '
        'txtExplain09
        '
        Me.txtExplain09.Location = New System.Drawing.Point(20, 88)
        Me.txtExplain09.MenuManager = Me.BarManager1
        Me.txtExplain09.Name = "txtExplain09"
        Me.txtExplain09.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtExplain09.Properties.Appearance.Options.UseFont = True
        Me.txtExplain09.Size = New System.Drawing.Size(579, 24)
        Me.txtExplain09.TabIndex = 87
        Me.txtExplain09.Tag = "delhose9ex"
        Me.txtExplain09.Visible = False
        '
        'txtExplain08
        '
        Me.txtExplain08.Location = New System.Drawing.Point(20, 40)
        Me.txtExplain08.MenuManager = Me.BarManager1
        Me.txtExplain08.Name = "txtExplain08"
        Me.txtExplain08.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtExplain08.Properties.Appearance.Options.UseFont = True
        Me.txtExplain08.Size = New System.Drawing.Size(579, 24)
        Me.txtExplain08.TabIndex = 86
        Me.txtExplain08.Tag = "delhose8ex"
        Me.txtExplain08.Visible = False
        '
        'lblLabel08
        '
        Me.lblLabel08.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.lblLabel08.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblLabel08.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblLabel08.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblLabel08.Location = New System.Drawing.Point(20, 18)
        Me.lblLabel08.Name = "lblLabel08"
        Me.lblLabel08.Size = New System.Drawing.Size(568, 21)
        Me.lblLabel08.TabIndex = 85
        Me.lblLabel08.Text = "Weather cracks on hose"
        '
        'radOkDefect08
        '
        Me.radOkDefect08.Location = New System.Drawing.Point(625, 16)
        Me.radOkDefect08.MenuManager = Me.BarManager1
        Me.radOkDefect08.Name = "radOkDefect08"
        Me.radOkDefect08.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.radOkDefect08.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.radOkDefect08.Properties.Appearance.Options.UseBackColor = True
        Me.radOkDefect08.Properties.Appearance.Options.UseFont = True
        Me.radOkDefect08.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.radOkDefect08.Properties.Columns = 2
        Me.radOkDefect08.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Ok"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Defect")})
        Me.radOkDefect08.Size = New System.Drawing.Size(148, 25)
        Me.radOkDefect08.TabIndex = 84
        Me.radOkDefect08.Tag = "delhose8o"
        '
        'lblLabel09
        '
        Me.lblLabel09.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.lblLabel09.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblLabel09.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblLabel09.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblLabel09.Location = New System.Drawing.Point(20, 65)
        Me.lblLabel09.Name = "lblLabel09"
        Me.lblLabel09.Size = New System.Drawing.Size(568, 21)
        Me.lblLabel09.TabIndex = 83
        Me.lblLabel09.Text = "Cracks or severe damage on liquid hose end delivery nozzle coupler"
        '
        'radOkDefect09
        '
        Me.radOkDefect09.Location = New System.Drawing.Point(625, 63)
        Me.radOkDefect09.MenuManager = Me.BarManager1
        Me.radOkDefect09.Name = "radOkDefect09"
        Me.radOkDefect09.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.radOkDefect09.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.radOkDefect09.Properties.Appearance.Options.UseBackColor = True
        Me.radOkDefect09.Properties.Appearance.Options.UseFont = True
        Me.radOkDefect09.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.radOkDefect09.Properties.Columns = 2
        Me.radOkDefect09.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Ok"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Defect")})
        Me.radOkDefect09.Size = New System.Drawing.Size(148, 25)
        Me.radOkDefect09.TabIndex = 82
        Me.radOkDefect09.Tag = "delhose9o"
        '
        'lblLabel15
        '
        Me.lblLabel15.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.lblLabel15.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblLabel15.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblLabel15.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblLabel15.Location = New System.Drawing.Point(20, 401)
        Me.lblLabel15.Name = "lblLabel15"
        Me.lblLabel15.Size = New System.Drawing.Size(568, 23)
        Me.lblLabel15.TabIndex = 75
        Me.lblLabel15.Text = "Manual stop valves (ESV-Emergency Shutoff Valves) that will not actuate"
        '
        'radOkDefect15
        '
        Me.radOkDefect15.Location = New System.Drawing.Point(625, 400)
        Me.radOkDefect15.MenuManager = Me.BarManager1
        Me.radOkDefect15.Name = "radOkDefect15"
        Me.radOkDefect15.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.radOkDefect15.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.radOkDefect15.Properties.Appearance.Options.UseBackColor = True
        Me.radOkDefect15.Properties.Appearance.Options.UseFont = True
        Me.radOkDefect15.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.radOkDefect15.Properties.Columns = 2
        Me.radOkDefect15.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Ok"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Defect")})
        Me.radOkDefect15.Size = New System.Drawing.Size(148, 25)
        Me.radOkDefect15.TabIndex = 74
        Me.radOkDefect15.Tag = "piping6o"
        '
        'lblLabel14
        '
        Me.lblLabel14.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.lblLabel14.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblLabel14.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblLabel14.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblLabel14.Location = New System.Drawing.Point(20, 355)
        Me.lblLabel14.Name = "lblLabel14"
        Me.lblLabel14.Size = New System.Drawing.Size(568, 21)
        Me.lblLabel14.TabIndex = 73
        Me.lblLabel14.Text = "Stainless steel flexible connectors with damaged reinforced braid"
        '
        'radOkDefect14
        '
        Me.radOkDefect14.Location = New System.Drawing.Point(625, 353)
        Me.radOkDefect14.MenuManager = Me.BarManager1
        Me.radOkDefect14.Name = "radOkDefect14"
        Me.radOkDefect14.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.radOkDefect14.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.radOkDefect14.Properties.Appearance.Options.UseBackColor = True
        Me.radOkDefect14.Properties.Appearance.Options.UseFont = True
        Me.radOkDefect14.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.radOkDefect14.Properties.Columns = 2
        Me.radOkDefect14.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Ok"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Defect")})
        Me.radOkDefect14.Size = New System.Drawing.Size(148, 25)
        Me.radOkDefect14.TabIndex = 72
        Me.radOkDefect14.Tag = "piping5o"
        '
        'lblLabel13
        '
        Me.lblLabel13.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.lblLabel13.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblLabel13.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblLabel13.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblLabel13.Location = New System.Drawing.Point(20, 281)
        Me.lblLabel13.Name = "lblLabel13"
        Me.lblLabel13.Size = New System.Drawing.Size(568, 48)
        Me.lblLabel13.TabIndex = 71
        Me.lblLabel13.Text = "Rubber hose flexible connectors with any condition as outlined above for hose ass" & _
            "emlies"
        '
        'radOkDefect13
        '
        Me.radOkDefect13.Location = New System.Drawing.Point(625, 293)
        Me.radOkDefect13.MenuManager = Me.BarManager1
        Me.radOkDefect13.Name = "radOkDefect13"
        Me.radOkDefect13.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.radOkDefect13.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.radOkDefect13.Properties.Appearance.Options.UseBackColor = True
        Me.radOkDefect13.Properties.Appearance.Options.UseFont = True
        Me.radOkDefect13.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.radOkDefect13.Properties.Columns = 2
        Me.radOkDefect13.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Ok"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Defect")})
        Me.radOkDefect13.Size = New System.Drawing.Size(148, 25)
        Me.radOkDefect13.TabIndex = 70
        Me.radOkDefect13.Tag = "piping4o"
        '
        'lblLabel12
        '
        Me.lblLabel12.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.lblLabel12.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblLabel12.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblLabel12.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblLabel12.Location = New System.Drawing.Point(20, 234)
        Me.lblLabel12.Name = "lblLabel12"
        Me.lblLabel12.Size = New System.Drawing.Size(568, 21)
        Me.lblLabel12.TabIndex = 69
        Me.lblLabel12.Text = "Bolts loose, missing, or severely corroded"
        '
        'radOkDefect12
        '
        Me.radOkDefect12.Location = New System.Drawing.Point(625, 232)
        Me.radOkDefect12.MenuManager = Me.BarManager1
        Me.radOkDefect12.Name = "radOkDefect12"
        Me.radOkDefect12.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.radOkDefect12.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.radOkDefect12.Properties.Appearance.Options.UseBackColor = True
        Me.radOkDefect12.Properties.Appearance.Options.UseFont = True
        Me.radOkDefect12.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.radOkDefect12.Properties.Columns = 2
        Me.radOkDefect12.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Ok"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Defect")})
        Me.radOkDefect12.Size = New System.Drawing.Size(148, 25)
        Me.radOkDefect12.TabIndex = 68
        Me.radOkDefect12.Tag = "piping3o"
        '
        'lblLabel11
        '
        Me.lblLabel11.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.lblLabel11.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblLabel11.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblLabel11.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblLabel11.Location = New System.Drawing.Point(20, 159)
        Me.lblLabel11.Name = "lblLabel11"
        Me.lblLabel11.Size = New System.Drawing.Size(489, 49)
        Me.lblLabel11.TabIndex = 67
        Me.lblLabel11.Text = "Any external leak indentifiable without the use of instruments (Value, seal, conn" & _
            "ection failure)"
        '
        'radOkDefect11
        '
        Me.radOkDefect11.Location = New System.Drawing.Point(625, 171)
        Me.radOkDefect11.MenuManager = Me.BarManager1
        Me.radOkDefect11.Name = "radOkDefect11"
        Me.radOkDefect11.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.radOkDefect11.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.radOkDefect11.Properties.Appearance.Options.UseBackColor = True
        Me.radOkDefect11.Properties.Appearance.Options.UseFont = True
        Me.radOkDefect11.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.radOkDefect11.Properties.Columns = 2
        Me.radOkDefect11.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Ok"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Defect")})
        Me.radOkDefect11.Size = New System.Drawing.Size(148, 25)
        Me.radOkDefect11.TabIndex = 66
        Me.radOkDefect11.Tag = "piping2o"
        '
        'lblLabel10
        '
        Me.lblLabel10.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.lblLabel10.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblLabel10.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblLabel10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblLabel10.Location = New System.Drawing.Point(20, 112)
        Me.lblLabel10.Name = "lblLabel10"
        Me.lblLabel10.Size = New System.Drawing.Size(568, 21)
        Me.lblLabel10.TabIndex = 65
        Me.lblLabel10.Text = "Piping or joints that are severely corroded"
        '
        'radOkDefect10
        '
        Me.radOkDefect10.Location = New System.Drawing.Point(625, 110)
        Me.radOkDefect10.MenuManager = Me.BarManager1
        Me.radOkDefect10.Name = "radOkDefect10"
        Me.radOkDefect10.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.radOkDefect10.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.radOkDefect10.Properties.Appearance.Options.UseBackColor = True
        Me.radOkDefect10.Properties.Appearance.Options.UseFont = True
        Me.radOkDefect10.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.radOkDefect10.Properties.Columns = 2
        Me.radOkDefect10.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Ok"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Defect")})
        Me.radOkDefect10.Size = New System.Drawing.Size(148, 25)
        Me.radOkDefect10.TabIndex = 64
        Me.radOkDefect10.Tag = "piping1o"
        '
        'tab3
        '
        Me.tab3.Controls.Add(Me.txtExplain19)
        Me.tab3.Controls.Add(Me.txtExplain20)
        Me.tab3.Controls.Add(Me.txtExplain21)
        Me.tab3.Controls.Add(Me.txtExplain22)
        Me.tab3.Controls.Add(Me.txtExplain18)
        Me.tab3.Controls.Add(Me.txtExplain17)
        Me.tab3.Controls.Add(Me.txtExplain16)
        Me.tab3.Controls.Add(Me.lblLine2)
        Me.tab3.Controls.Add(Me.lblLabel18)
        Me.tab3.Controls.Add(Me.radOkDefect18)
        Me.tab3.Controls.Add(Me.lblLabel17)
        Me.tab3.Controls.Add(Me.radOkDefect17)
        Me.tab3.Controls.Add(Me.lblLabel16)
        Me.tab3.Controls.Add(Me.radOkDefect16)
        Me.tab3.Controls.Add(Me.lblLabel22)
        Me.tab3.Controls.Add(Me.radOkDefect22)
        Me.tab3.Controls.Add(Me.lblLabel21)
        Me.tab3.Controls.Add(Me.radOkDefect21)
        Me.tab3.Controls.Add(Me.lblLabel20)
        Me.tab3.Controls.Add(Me.radOkDefect20)
        Me.tab3.Controls.Add(Me.lblLabel19)
        Me.tab3.Controls.Add(Me.radOkDefect19)
        Me.tab3.Controls.Add(Me.lblOtherCargoTank)
        Me.tab3.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.tab3.Name = "tab3"
        Me.tab3.Size = New System.Drawing.Size(781, 455)
        Me.tab3.Text = "Page 3"
        '
        'txtExplain19
        '
        Me.txtExplain19.Location = New System.Drawing.Point(15, 269)
        Me.txtExplain19.MenuManager = Me.BarManager1
        Me.txtExplain19.Name = "txtExplain19"
        Me.txtExplain19.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtExplain19.Properties.Appearance.Options.UseFont = True
        Me.txtExplain19.Size = New System.Drawing.Size(579, 24)
        Me.txtExplain19.TabIndex = 101
        Me.txtExplain19.Tag = "tank2expl"
        Me.txtExplain19.Visible = False
        '
        'txtExplain20
        '
        Me.txtExplain20.Location = New System.Drawing.Point(15, 321)
        Me.txtExplain20.MenuManager = Me.BarManager1
        Me.txtExplain20.Name = "txtExplain20"
        Me.txtExplain20.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtExplain20.Properties.Appearance.Options.UseFont = True
        Me.txtExplain20.Size = New System.Drawing.Size(579, 24)
        Me.txtExplain20.TabIndex = 100
        Me.txtExplain20.Tag = "tank3expl"
        Me.txtExplain20.Visible = False
        '
        'txtExplain21
        '
        Me.txtExplain21.Location = New System.Drawing.Point(15, 371)
        Me.txtExplain21.MenuManager = Me.BarManager1
        Me.txtExplain21.Name = "txtExplain21"
        Me.txtExplain21.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtExplain21.Properties.Appearance.Options.UseFont = True
        Me.txtExplain21.Size = New System.Drawing.Size(579, 24)
        Me.txtExplain21.TabIndex = 99
        Me.txtExplain21.Tag = "tank4expl"
        Me.txtExplain21.Visible = False
        '
        'txtExplain22
        '
        Me.txtExplain22.Location = New System.Drawing.Point(15, 419)
        Me.txtExplain22.MenuManager = Me.BarManager1
        Me.txtExplain22.Name = "txtExplain22"
        Me.txtExplain22.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtExplain22.Properties.Appearance.Options.UseFont = True
        Me.txtExplain22.Size = New System.Drawing.Size(579, 24)
        Me.txtExplain22.TabIndex = 98
        Me.txtExplain22.Tag = "evalveexpl"
        Me.txtExplain22.Visible = False
        '
        'txtExplain18
        '
        Me.txtExplain18.Location = New System.Drawing.Point(15, 188)
        Me.txtExplain18.MenuManager = Me.BarManager1
        Me.txtExplain18.Name = "txtExplain18"
        Me.txtExplain18.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtExplain18.Properties.Appearance.Options.UseFont = True
        Me.txtExplain18.Size = New System.Drawing.Size(579, 24)
        Me.txtExplain18.TabIndex = 97
        Me.txtExplain18.Tag = "tank1expl"
        Me.txtExplain18.Visible = False
        '
        'txtExplain17
        '
        Me.txtExplain17.Location = New System.Drawing.Point(15, 101)
        Me.txtExplain17.MenuManager = Me.BarManager1
        Me.txtExplain17.Name = "txtExplain17"
        Me.txtExplain17.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtExplain17.Properties.Appearance.Options.UseFont = True
        Me.txtExplain17.Size = New System.Drawing.Size(579, 24)
        Me.txtExplain17.TabIndex = 96
        Me.txtExplain17.Tag = "piping8exp"
        Me.txtExplain17.Visible = False
        '
        'txtExplain16
        '
        Me.txtExplain16.Location = New System.Drawing.Point(15, 48)
        Me.txtExplain16.MenuManager = Me.BarManager1
        Me.txtExplain16.Name = "txtExplain16"
        Me.txtExplain16.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtExplain16.Properties.Appearance.Options.UseFont = True
        Me.txtExplain16.Size = New System.Drawing.Size(579, 24)
        Me.txtExplain16.TabIndex = 95
        Me.txtExplain16.Tag = "piping7exp"
        Me.txtExplain16.Visible = False
        '
        'lblLine2
        '
        Me.lblLine2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblLine2.LineColor = System.Drawing.Color.Gray
        Me.lblLine2.LineLocation = DevExpress.XtraEditors.LineLocation.Bottom
        Me.lblLine2.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.Horizontal
        Me.lblLine2.LineVisible = True
        Me.lblLine2.Location = New System.Drawing.Point(17, 213)
        Me.lblLine2.Name = "lblLine2"
        Me.lblLine2.Size = New System.Drawing.Size(722, 6)
        Me.lblLine2.TabIndex = 94
        '
        'lblLabel18
        '
        Me.lblLabel18.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.lblLabel18.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblLabel18.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblLabel18.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblLabel18.Location = New System.Drawing.Point(20, 123)
        Me.lblLabel18.Name = "lblLabel18"
        Me.lblLabel18.Size = New System.Drawing.Size(571, 66)
        Me.lblLabel18.TabIndex = 91
        Me.lblLabel18.Text = "Test all emergency discharge control devices designed to close the internal self-" & _
            "closing stop valve, to assure that all linkages to the valve operate as intended"
        '
        'radOkDefect18
        '
        Me.radOkDefect18.Location = New System.Drawing.Point(625, 148)
        Me.radOkDefect18.MenuManager = Me.BarManager1
        Me.radOkDefect18.Name = "radOkDefect18"
        Me.radOkDefect18.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.radOkDefect18.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.radOkDefect18.Properties.Appearance.Options.UseBackColor = True
        Me.radOkDefect18.Properties.Appearance.Options.UseFont = True
        Me.radOkDefect18.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.radOkDefect18.Properties.Columns = 2
        Me.radOkDefect18.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Ok"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Defect")})
        Me.radOkDefect18.Size = New System.Drawing.Size(145, 25)
        Me.radOkDefect18.TabIndex = 90
        Me.radOkDefect18.Tag = "tank1o"
        '
        'lblLabel17
        '
        Me.lblLabel17.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.lblLabel17.Location = New System.Drawing.Point(20, 74)
        Me.lblLabel17.Name = "lblLabel17"
        Me.lblLabel17.Size = New System.Drawing.Size(279, 21)
        Me.lblLabel17.TabIndex = 89
        Me.lblLabel17.Text = "Fusible elements missing or damaged"
        '
        'radOkDefect17
        '
        Me.radOkDefect17.Location = New System.Drawing.Point(625, 81)
        Me.radOkDefect17.MenuManager = Me.BarManager1
        Me.radOkDefect17.Name = "radOkDefect17"
        Me.radOkDefect17.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.radOkDefect17.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.radOkDefect17.Properties.Appearance.Options.UseBackColor = True
        Me.radOkDefect17.Properties.Appearance.Options.UseFont = True
        Me.radOkDefect17.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.radOkDefect17.Properties.Columns = 2
        Me.radOkDefect17.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Ok"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Defect")})
        Me.radOkDefect17.Size = New System.Drawing.Size(145, 25)
        Me.radOkDefect17.TabIndex = 88
        Me.radOkDefect17.Tag = "piping8o"
        '
        'lblLabel16
        '
        Me.lblLabel16.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.lblLabel16.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblLabel16.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblLabel16.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblLabel16.Location = New System.Drawing.Point(20, 5)
        Me.lblLabel16.Name = "lblLabel16"
        Me.lblLabel16.Size = New System.Drawing.Size(536, 46)
        Me.lblLabel16.TabIndex = 87
        Me.lblLabel16.Text = "Failure to close, or leakage through the internal self-closing stop valve.   Dete" & _
            "ctable without the use of instruments"
        '
        'radOkDefect16
        '
        Me.radOkDefect16.Location = New System.Drawing.Point(625, 24)
        Me.radOkDefect16.MenuManager = Me.BarManager1
        Me.radOkDefect16.Name = "radOkDefect16"
        Me.radOkDefect16.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.radOkDefect16.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.radOkDefect16.Properties.Appearance.Options.UseBackColor = True
        Me.radOkDefect16.Properties.Appearance.Options.UseFont = True
        Me.radOkDefect16.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.radOkDefect16.Properties.Columns = 2
        Me.radOkDefect16.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Ok"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Defect")})
        Me.radOkDefect16.Size = New System.Drawing.Size(145, 25)
        Me.radOkDefect16.TabIndex = 86
        Me.radOkDefect16.Tag = "piping7o"
        '
        'lblLabel22
        '
        Me.lblLabel22.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.lblLabel22.Location = New System.Drawing.Point(17, 395)
        Me.lblLabel22.Name = "lblLabel22"
        Me.lblLabel22.Size = New System.Drawing.Size(358, 21)
        Me.lblLabel22.TabIndex = 83
        Me.lblLabel22.Text = "Liquid and Vapor lines and valves clearly marked"
        '
        'radOkDefect22
        '
        Me.radOkDefect22.Location = New System.Drawing.Point(625, 402)
        Me.radOkDefect22.MenuManager = Me.BarManager1
        Me.radOkDefect22.Name = "radOkDefect22"
        Me.radOkDefect22.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.radOkDefect22.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.radOkDefect22.Properties.Appearance.Options.UseBackColor = True
        Me.radOkDefect22.Properties.Appearance.Options.UseFont = True
        Me.radOkDefect22.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.radOkDefect22.Properties.Columns = 2
        Me.radOkDefect22.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Ok"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Defect")})
        Me.radOkDefect22.Size = New System.Drawing.Size(145, 25)
        Me.radOkDefect22.TabIndex = 82
        Me.radOkDefect22.Tag = "evalveo"
        '
        'lblLabel21
        '
        Me.lblLabel21.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.lblLabel21.Location = New System.Drawing.Point(17, 349)
        Me.lblLabel21.Name = "lblLabel21"
        Me.lblLabel21.Size = New System.Drawing.Size(436, 21)
        Me.lblLabel21.TabIndex = 81
        Me.lblLabel21.Text = "Product decals and placards clean and visible on all 4 sides"
        '
        'radOkDefect21
        '
        Me.radOkDefect21.Location = New System.Drawing.Point(625, 350)
        Me.radOkDefect21.MenuManager = Me.BarManager1
        Me.radOkDefect21.Name = "radOkDefect21"
        Me.radOkDefect21.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.radOkDefect21.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.radOkDefect21.Properties.Appearance.Options.UseBackColor = True
        Me.radOkDefect21.Properties.Appearance.Options.UseFont = True
        Me.radOkDefect21.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.radOkDefect21.Properties.Columns = 2
        Me.radOkDefect21.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Ok"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Defect")})
        Me.radOkDefect21.Size = New System.Drawing.Size(145, 25)
        Me.radOkDefect21.TabIndex = 80
        Me.radOkDefect21.Tag = "tank4o"
        '
        'lblLabel20
        '
        Me.lblLabel20.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.lblLabel20.Location = New System.Drawing.Point(17, 295)
        Me.lblLabel20.Name = "lblLabel20"
        Me.lblLabel20.Size = New System.Drawing.Size(343, 21)
        Me.lblLabel20.TabIndex = 79
        Me.lblLabel20.Text = "While truck is shut off, lubricate PTO drive line"
        '
        'radOkDefect20
        '
        Me.radOkDefect20.Location = New System.Drawing.Point(625, 298)
        Me.radOkDefect20.MenuManager = Me.BarManager1
        Me.radOkDefect20.Name = "radOkDefect20"
        Me.radOkDefect20.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.radOkDefect20.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.radOkDefect20.Properties.Appearance.Options.UseBackColor = True
        Me.radOkDefect20.Properties.Appearance.Options.UseFont = True
        Me.radOkDefect20.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.radOkDefect20.Properties.Columns = 2
        Me.radOkDefect20.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Ok"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Defect")})
        Me.radOkDefect20.Size = New System.Drawing.Size(145, 25)
        Me.radOkDefect20.TabIndex = 78
        Me.radOkDefect20.Tag = "tank3o"
        '
        'lblLabel19
        '
        Me.lblLabel19.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.lblLabel19.Location = New System.Drawing.Point(17, 243)
        Me.lblLabel19.Name = "lblLabel19"
        Me.lblLabel19.Size = New System.Drawing.Size(401, 21)
        Me.lblLabel19.TabIndex = 77
        Me.lblLabel19.Text = "Tank tie down bolts to chassis secured and not rusted"
        '
        'radOkDefect19
        '
        Me.radOkDefect19.Location = New System.Drawing.Point(625, 241)
        Me.radOkDefect19.MenuManager = Me.BarManager1
        Me.radOkDefect19.Name = "radOkDefect19"
        Me.radOkDefect19.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.radOkDefect19.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.radOkDefect19.Properties.Appearance.Options.UseBackColor = True
        Me.radOkDefect19.Properties.Appearance.Options.UseFont = True
        Me.radOkDefect19.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.radOkDefect19.Properties.Columns = 2
        Me.radOkDefect19.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Ok"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Defect")})
        Me.radOkDefect19.Size = New System.Drawing.Size(145, 25)
        Me.radOkDefect19.TabIndex = 76
        Me.radOkDefect19.Tag = "tank2o"
        '
        'lblOtherCargoTank
        '
        Me.lblOtherCargoTank.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Bold)
        Me.lblOtherCargoTank.Appearance.ForeColor = System.Drawing.Color.DimGray
        Me.lblOtherCargoTank.Location = New System.Drawing.Point(17, 223)
        Me.lblOtherCargoTank.Name = "lblOtherCargoTank"
        Me.lblOtherCargoTank.Size = New System.Drawing.Size(287, 18)
        Me.lblOtherCargoTank.TabIndex = 75
        Me.lblOtherCargoTank.Text = "Other Cargo Tank Maintenance Checks"
        '
        'PerformLPHosePipingSystemCheck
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
        Me.Name = "PerformLPHosePipingSystemCheck"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Perform LP Hose/Piping System Check"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHoseAssemblyIdNumber.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tabSystemCheck, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabSystemCheck.ResumeLayout(False)
        Me.tab1.ResumeLayout(False)
        Me.tab1.PerformLayout()
        CType(Me.txtExplain07.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtExplain06.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtExplain05.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtExplain04.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtExplain03.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtExplain02.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtExplain01.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDateTested.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.radOkDefect07.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.radOkDefect06.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.radOkDefect05.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.radOkDefect04.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.radOkDefect03.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.radOkDefect02.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.radOkDefect01.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTruckTankNumber.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tab2.ResumeLayout(False)
        CType(Me.txtExplain15.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtExplain14.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtExplain13.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtExplain12.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtExplain11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtExplain10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtExplain09.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtExplain08.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.radOkDefect08.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.radOkDefect09.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.radOkDefect15.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.radOkDefect14.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.radOkDefect13.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.radOkDefect12.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.radOkDefect11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.radOkDefect10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tab3.ResumeLayout(False)
        Me.tab3.PerformLayout()
        CType(Me.txtExplain19.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtExplain20.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtExplain21.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtExplain22.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtExplain18.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtExplain17.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtExplain16.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.radOkDefect18.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.radOkDefect17.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.radOkDefect16.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.radOkDefect22.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.radOkDefect21.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.radOkDefect20.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.radOkDefect19.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
