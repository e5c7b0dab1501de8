Partial Class ChangeTicketControl
    Inherits _Base

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ChangeTicketControl))
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject5 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject6 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject7 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject8 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject9 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.btnSave = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnUndo = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnPage1 = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnPage2 = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnPage3 = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnTerms = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnPriceLevel = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnPPDTax = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnPage4 = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnPage5 = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnPage6 = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnClose = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnHelp = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.lblVersion = New DevExpress.XtraBars.BarStaticItem()
        Me.lblCopyright = New DevExpress.XtraBars.BarStaticItem()
        Me.tabChangeTicket = New DevExpress.XtraTab.XtraTabControl()
        Me.pge1 = New DevExpress.XtraTab.XtraTabPage()
        Me.cboPage1_12 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboPage1_11 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboPage1_10 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboPage1_09 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboPage1_08 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboPage1_07 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboPage1_06 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboPage1_05 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboPage1_04 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboPage1_03 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboPage1_02 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.lblLabel1 = New DevExpress.XtraEditors.LabelControl()
        Me.cboPage1_01 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.pge2 = New DevExpress.XtraTab.XtraTabPage()
        Me.cboPage2_12 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl()
        Me.txtPage2_10 = New DevExpress.XtraEditors.TextEdit()
        Me.txtPage2_09 = New DevExpress.XtraEditors.TextEdit()
        Me.txtPage2_11 = New DevExpress.XtraEditors.TextEdit()
        Me.txtPage2_08 = New DevExpress.XtraEditors.TextEdit()
        Me.cboPage2_07 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboPage2_06 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboPage2_05 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboPage2_04 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboPage2_03 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboPage2_02 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        Me.cboPage2_01 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.pge3 = New DevExpress.XtraTab.XtraTabPage()
        Me.txtPage3_12 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl57 = New DevExpress.XtraEditors.LabelControl()
        Me.cboPage3_11 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl56 = New DevExpress.XtraEditors.LabelControl()
        Me.txtPage3_10 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl51 = New DevExpress.XtraEditors.LabelControl()
        Me.cboPage3_09 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtPage3_04 = New DevExpress.XtraEditors.TextEdit()
        Me.txtPage3_03 = New DevExpress.XtraEditors.TextEdit()
        Me.txtPage3_02 = New DevExpress.XtraEditors.TextEdit()
        Me.txtPage3_08 = New DevExpress.XtraEditors.TextEdit()
        Me.cboPage3_07 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboPage3_06 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboPage3_05 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl26 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl27 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl28 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl29 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl30 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl31 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl32 = New DevExpress.XtraEditors.LabelControl()
        Me.cboPage3_01 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.pge4 = New DevExpress.XtraTab.XtraTabPage()
        Me.MemoEdit1 = New DevExpress.XtraEditors.MemoEdit()
        Me.txtTerms = New DevExpress.XtraEditors.TextEdit()
        Me.lblTerms = New DevExpress.XtraEditors.LabelControl()
        Me.pge5 = New DevExpress.XtraTab.XtraTabPage()
        Me.txtPriceLevel6 = New DevExpress.XtraEditors.TextEdit()
        Me.txtPriceLevel5 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl37 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl38 = New DevExpress.XtraEditors.LabelControl()
        Me.txtPriceLevel4 = New DevExpress.XtraEditors.TextEdit()
        Me.txtPriceLevel3 = New DevExpress.XtraEditors.TextEdit()
        Me.txtPriceLevel2 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl34 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl35 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl36 = New DevExpress.XtraEditors.LabelControl()
        Me.txtPriceLevel1 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl33 = New DevExpress.XtraEditors.LabelControl()
        Me.pge6 = New DevExpress.XtraTab.XtraTabPage()
        Me.txtPrepaidFuel5 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl39 = New DevExpress.XtraEditors.LabelControl()
        Me.txtPrepaidFuel4 = New DevExpress.XtraEditors.TextEdit()
        Me.txtPrepaidFuel3 = New DevExpress.XtraEditors.TextEdit()
        Me.txtPrepaidFuel2 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl40 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl41 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl42 = New DevExpress.XtraEditors.LabelControl()
        Me.txtPrepaidFuel1 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl43 = New DevExpress.XtraEditors.LabelControl()
        Me.pge7 = New DevExpress.XtraTab.XtraTabPage()
        Me.lbleSignature = New DevExpress.XtraEditors.LabelControl()
        Me.cboPage4_12 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtPage4_11 = New DevExpress.XtraEditors.TextEdit()
        Me.txtPage4_02 = New DevExpress.XtraEditors.TextEdit()
        Me.cboPage4_10 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboPage4_09 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboPage4_08 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboPage4_07 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboPage4_06 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboPage4_05 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboPage4_04 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboPage4_03 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl44 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl45 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl46 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl47 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl48 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl49 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl50 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl52 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl53 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl54 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl55 = New DevExpress.XtraEditors.LabelControl()
        Me.cboPage4_01 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.pge8 = New DevExpress.XtraTab.XtraTabPage()
        Me.cboPage5_06 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboPage5_05 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboPage5_04 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboPage5_03 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboPage5_02 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboPage5_01 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl63 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl62 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl61 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl60 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl59 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl58 = New DevExpress.XtraEditors.LabelControl()
        Me.pge9 = New DevExpress.XtraTab.XtraTabPage()
        Me.cboPage6_06 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboPage6_05 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboPage6_04 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboPage6_03 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboPage6_02 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl69 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl68 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl67 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl66 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl65 = New DevExpress.XtraEditors.LabelControl()
        Me.cboPage6_01 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl64 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl70 = New DevExpress.XtraEditors.LabelControl()
        Me.cboPage6_07 = New DevExpress.XtraEditors.ComboBoxEdit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tabChangeTicket, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabChangeTicket.SuspendLayout()
        Me.pge1.SuspendLayout()
        CType(Me.cboPage1_12.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPage1_11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPage1_10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPage1_09.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPage1_08.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPage1_07.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPage1_06.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPage1_05.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPage1_04.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPage1_03.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPage1_02.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPage1_01.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pge2.SuspendLayout()
        CType(Me.cboPage2_12.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPage2_10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPage2_09.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPage2_11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPage2_08.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPage2_07.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPage2_06.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPage2_05.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPage2_04.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPage2_03.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPage2_02.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPage2_01.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pge3.SuspendLayout()
        CType(Me.txtPage3_12.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPage3_11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPage3_10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPage3_09.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPage3_04.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPage3_03.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPage3_02.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPage3_08.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPage3_07.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPage3_06.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPage3_05.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPage3_01.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pge4.SuspendLayout()
        CType(Me.MemoEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTerms.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pge5.SuspendLayout()
        CType(Me.txtPriceLevel6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPriceLevel5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPriceLevel4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPriceLevel3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPriceLevel2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPriceLevel1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pge6.SuspendLayout()
        CType(Me.txtPrepaidFuel5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPrepaidFuel4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPrepaidFuel3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPrepaidFuel2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPrepaidFuel1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pge7.SuspendLayout()
        CType(Me.cboPage4_12.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPage4_11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPage4_02.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPage4_10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPage4_09.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPage4_08.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPage4_07.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPage4_06.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPage4_05.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPage4_04.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPage4_03.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPage4_01.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pge8.SuspendLayout()
        CType(Me.cboPage5_06.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPage5_05.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPage5_04.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPage5_03.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPage5_02.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPage5_01.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pge9.SuspendLayout()
        CType(Me.cboPage6_06.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPage6_05.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPage6_04.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPage6_03.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPage6_02.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPage6_01.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPage6_07.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnClose, Me.btnSave, Me.lblVersion, Me.lblCopyright, Me.btnUndo, Me.btnTerms, Me.btnPriceLevel, Me.btnPPDTax, Me.btnPage1, Me.btnPage2, Me.btnPage3, Me.btnPage4, Me.btnHelp, Me.btnPage5, Me.btnPage6})
        Me.BarManager1.MaxItemId = 16
        '
        'Bar1
        '
        Me.Bar1.BarItemHorzIndent = 10
        Me.Bar1.BarItemVertIndent = 5
        Me.Bar1.BarName = "Tools"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnSave, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnUndo), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPage1, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPage2), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPage3), New DevExpress.XtraBars.LinkPersistInfo(Me.btnTerms), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPriceLevel), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPPDTax), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPage4), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPage5), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPage6), New DevExpress.XtraBars.LinkPersistInfo(Me.btnClose, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnHelp)})
        Me.Bar1.OptionsBar.AllowQuickCustomization = False
        Me.Bar1.OptionsBar.DrawDragBorder = False
        Me.Bar1.OptionsBar.UseWholeRow = True
        Me.Bar1.Text = "Tools"
        '
        'btnSave
        '
        Me.btnSave.Caption = "Save"
        Me.btnSave.Id = 1
        Me.btnSave.LargeGlyph = CType(resources.GetObject("btnSave.LargeGlyph"), System.Drawing.Image)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Visibility = DevExpress.XtraBars.BarItemVisibility.OnlyInCustomizing
        '
        'btnUndo
        '
        Me.btnUndo.Caption = "Undo"
        Me.btnUndo.Id = 5
        Me.btnUndo.LargeGlyph = CType(resources.GetObject("btnUndo.LargeGlyph"), System.Drawing.Image)
        Me.btnUndo.Name = "btnUndo"
        Me.btnUndo.Visibility = DevExpress.XtraBars.BarItemVisibility.OnlyInCustomizing
        '
        'btnPage1
        '
        Me.btnPage1.Caption = "Page 1"
        Me.btnPage1.Id = 9
        Me.btnPage1.LargeGlyph = CType(resources.GetObject("btnPage1.LargeGlyph"), System.Drawing.Image)
        Me.btnPage1.Name = "btnPage1"
        '
        'btnPage2
        '
        Me.btnPage2.Caption = "Page 2"
        Me.btnPage2.Id = 10
        Me.btnPage2.LargeGlyph = CType(resources.GetObject("btnPage2.LargeGlyph"), System.Drawing.Image)
        Me.btnPage2.Name = "btnPage2"
        '
        'btnPage3
        '
        Me.btnPage3.Caption = "Page 3"
        Me.btnPage3.Id = 11
        Me.btnPage3.LargeGlyph = CType(resources.GetObject("btnPage3.LargeGlyph"), System.Drawing.Image)
        Me.btnPage3.Name = "btnPage3"
        '
        'btnTerms
        '
        Me.btnTerms.Caption = "Terms"
        Me.btnTerms.Id = 6
        Me.btnTerms.LargeGlyph = CType(resources.GetObject("btnTerms.LargeGlyph"), System.Drawing.Image)
        Me.btnTerms.Name = "btnTerms"
        '
        'btnPriceLevel
        '
        Me.btnPriceLevel.Caption = "Price Level"
        Me.btnPriceLevel.Id = 7
        Me.btnPriceLevel.LargeGlyph = CType(resources.GetObject("btnPriceLevel.LargeGlyph"), System.Drawing.Image)
        Me.btnPriceLevel.Name = "btnPriceLevel"
        '
        'btnPPDTax
        '
        Me.btnPPDTax.Caption = "PPD Tax"
        Me.btnPPDTax.Id = 8
        Me.btnPPDTax.LargeGlyph = CType(resources.GetObject("btnPPDTax.LargeGlyph"), System.Drawing.Image)
        Me.btnPPDTax.Name = "btnPPDTax"
        '
        'btnPage4
        '
        Me.btnPage4.Caption = "Page 4"
        Me.btnPage4.Id = 12
        Me.btnPage4.LargeGlyph = CType(resources.GetObject("btnPage4.LargeGlyph"), System.Drawing.Image)
        Me.btnPage4.Name = "btnPage4"
        '
        'btnPage5
        '
        Me.btnPage5.Caption = "Page 5"
        Me.btnPage5.Id = 14
        Me.btnPage5.LargeGlyph = CType(resources.GetObject("btnPage5.LargeGlyph"), System.Drawing.Image)
        Me.btnPage5.Name = "btnPage5"
        '
        'btnPage6
        '
        Me.btnPage6.Caption = "Page 6"
        Me.btnPage6.Id = 15
        Me.btnPage6.LargeGlyph = CType(resources.GetObject("btnPage6.LargeGlyph"), System.Drawing.Image)
        Me.btnPage6.Name = "btnPage6"
        '
        'btnClose
        '
        Me.btnClose.Caption = "Close"
        Me.btnClose.Id = 0
        Me.btnClose.LargeGlyph = CType(resources.GetObject("btnClose.LargeGlyph"), System.Drawing.Image)
        Me.btnClose.Name = "btnClose"
        '
        'btnHelp
        '
        Me.btnHelp.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.btnHelp.Glyph = CType(resources.GetObject("btnHelp.Glyph"), System.Drawing.Image)
        Me.btnHelp.Id = 13
        Me.btnHelp.Name = "btnHelp"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(784, 71)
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
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 71)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 456)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(784, 71)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 456)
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
        Me.lblCopyright.Caption = "© Northwind Software, a Contoso company"
        Me.lblCopyright.Id = 4
        Me.lblCopyright.Name = "lblCopyright"
        Me.lblCopyright.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'tabChangeTicket
        '
        Me.tabChangeTicket.AppearancePage.Header.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.tabChangeTicket.AppearancePage.Header.Options.UseFont = True
        Me.tabChangeTicket.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabChangeTicket.Location = New System.Drawing.Point(0, 71)
        Me.tabChangeTicket.Name = "tabChangeTicket"
        Me.tabChangeTicket.SelectedTabPage = Me.pge1
        Me.tabChangeTicket.ShowTabHeader = DevExpress.Utils.DefaultBoolean.[False]
        Me.tabChangeTicket.Size = New System.Drawing.Size(784, 456)
        Me.tabChangeTicket.TabIndex = 59
        Me.tabChangeTicket.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.pge1, Me.pge2, Me.pge3, Me.pge4, Me.pge5, Me.pge6, Me.pge7, Me.pge8, Me.pge9})
        Me.tabChangeTicket.TabPageWidth = 75
        '
        'pge1
        '
        Me.pge1.Controls.Add(Me.cboPage1_12)
        Me.pge1.Controls.Add(Me.cboPage1_11)
        Me.pge1.Controls.Add(Me.cboPage1_10)
        Me.pge1.Controls.Add(Me.cboPage1_09)
        Me.pge1.Controls.Add(Me.cboPage1_08)
        Me.pge1.Controls.Add(Me.cboPage1_07)
        Me.pge1.Controls.Add(Me.cboPage1_06)
        Me.pge1.Controls.Add(Me.cboPage1_05)
        Me.pge1.Controls.Add(Me.cboPage1_04)
        Me.pge1.Controls.Add(Me.cboPage1_03)
        Me.pge1.Controls.Add(Me.cboPage1_02)
        Me.pge1.Controls.Add(Me.LabelControl8)
        Me.pge1.Controls.Add(Me.LabelControl9)
        Me.pge1.Controls.Add(Me.LabelControl10)
        Me.pge1.Controls.Add(Me.LabelControl11)
        Me.pge1.Controls.Add(Me.LabelControl1)
        Me.pge1.Controls.Add(Me.LabelControl2)
        Me.pge1.Controls.Add(Me.LabelControl6)
        Me.pge1.Controls.Add(Me.LabelControl7)
        Me.pge1.Controls.Add(Me.LabelControl4)
        Me.pge1.Controls.Add(Me.LabelControl5)
        Me.pge1.Controls.Add(Me.LabelControl3)
        Me.pge1.Controls.Add(Me.lblLabel1)
        Me.pge1.Controls.Add(Me.cboPage1_01)
        Me.pge1.Name = "pge1"
        Me.pge1.Size = New System.Drawing.Size(778, 450)
        Me.pge1.Text = "Page 1"
        '
        'cboPage1_12
        '
        Me.cboPage1_12.EditValue = "Y"
        Me.cboPage1_12.Location = New System.Drawing.Point(706, 388)
        Me.cboPage1_12.MenuManager = Me.BarManager1
        Me.cboPage1_12.Name = "cboPage1_12"
        Me.cboPage1_12.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage1_12.Properties.Appearance.Options.UseFont = True
        Me.cboPage1_12.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage1_12.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboPage1_12.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.DropDown, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, "", Nothing, Nothing, True)})
        Me.cboPage1_12.Properties.Items.AddRange(New Object() {"Y", "N"})
        Me.cboPage1_12.Properties.ReadOnly = True
        Me.cboPage1_12.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboPage1_12.Size = New System.Drawing.Size(47, 24)
        Me.cboPage1_12.TabIndex = 12
        Me.cboPage1_12.Tag = "charge_new"
        '
        'cboPage1_11
        '
        Me.cboPage1_11.EditValue = "Y"
        Me.cboPage1_11.Location = New System.Drawing.Point(706, 354)
        Me.cboPage1_11.MenuManager = Me.BarManager1
        Me.cboPage1_11.Name = "cboPage1_11"
        Me.cboPage1_11.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage1_11.Properties.Appearance.Options.UseFont = True
        Me.cboPage1_11.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage1_11.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboPage1_11.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.DropDown, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject2, "", Nothing, Nothing, True)})
        Me.cboPage1_11.Properties.Items.AddRange(New Object() {"Y", "N"})
        Me.cboPage1_11.Properties.ReadOnly = True
        Me.cboPage1_11.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboPage1_11.Size = New System.Drawing.Size(47, 24)
        Me.cboPage1_11.TabIndex = 11
        Me.cboPage1_11.Tag = "bulk_plant_force_cash"
        '
        'cboPage1_10
        '
        Me.cboPage1_10.EditValue = "Y"
        Me.cboPage1_10.Location = New System.Drawing.Point(706, 320)
        Me.cboPage1_10.MenuManager = Me.BarManager1
        Me.cboPage1_10.Name = "cboPage1_10"
        Me.cboPage1_10.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage1_10.Properties.Appearance.Options.UseFont = True
        Me.cboPage1_10.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage1_10.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboPage1_10.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.DropDown, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject3, "", Nothing, Nothing, True)})
        Me.cboPage1_10.Properties.Items.AddRange(New Object() {"Y", "N"})
        Me.cboPage1_10.Properties.ReadOnly = True
        Me.cboPage1_10.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboPage1_10.Size = New System.Drawing.Size(47, 24)
        Me.cboPage1_10.TabIndex = 10
        Me.cboPage1_10.Tag = "force_creation_of_cash"
        '
        'cboPage1_09
        '
        Me.cboPage1_09.EditValue = "N"
        Me.cboPage1_09.Location = New System.Drawing.Point(706, 286)
        Me.cboPage1_09.MenuManager = Me.BarManager1
        Me.cboPage1_09.Name = "cboPage1_09"
        Me.cboPage1_09.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage1_09.Properties.Appearance.Options.UseFont = True
        Me.cboPage1_09.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage1_09.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboPage1_09.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.DropDown, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject4, "", Nothing, Nothing, True)})
        Me.cboPage1_09.Properties.Items.AddRange(New Object() {"Y", "N"})
        Me.cboPage1_09.Properties.ReadOnly = True
        Me.cboPage1_09.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboPage1_09.Size = New System.Drawing.Size(47, 24)
        Me.cboPage1_09.TabIndex = 9
        Me.cboPage1_09.Tag = "chargecash"
        '
        'cboPage1_08
        '
        Me.cboPage1_08.EditValue = "C"
        Me.cboPage1_08.Location = New System.Drawing.Point(706, 252)
        Me.cboPage1_08.MenuManager = Me.BarManager1
        Me.cboPage1_08.Name = "cboPage1_08"
        Me.cboPage1_08.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage1_08.Properties.Appearance.Options.UseFont = True
        Me.cboPage1_08.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage1_08.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboPage1_08.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.DropDown, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject5, "", Nothing, Nothing, True)})
        Me.cboPage1_08.Properties.Items.AddRange(New Object() {"C", "B"})
        Me.cboPage1_08.Properties.ReadOnly = True
        Me.cboPage1_08.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboPage1_08.Size = New System.Drawing.Size(47, 24)
        Me.cboPage1_08.TabIndex = 8
        Me.cboPage1_08.Tag = "credit_limit_or_6190_bal "
        '
        'cboPage1_07
        '
        Me.cboPage1_07.EditValue = "Y"
        Me.cboPage1_07.Location = New System.Drawing.Point(706, 218)
        Me.cboPage1_07.MenuManager = Me.BarManager1
        Me.cboPage1_07.Name = "cboPage1_07"
        Me.cboPage1_07.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage1_07.Properties.Appearance.Options.UseFont = True
        Me.cboPage1_07.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage1_07.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboPage1_07.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.DropDown, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject6, "", Nothing, Nothing, True)})
        Me.cboPage1_07.Properties.Items.AddRange(New Object() {"Y", "N"})
        Me.cboPage1_07.Properties.ReadOnly = True
        Me.cboPage1_07.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboPage1_07.Size = New System.Drawing.Size(47, 24)
        Me.cboPage1_07.TabIndex = 7
        Me.cboPage1_07.Tag = "ovr_stax"
        '
        'cboPage1_06
        '
        Me.cboPage1_06.EditValue = "N"
        Me.cboPage1_06.Location = New System.Drawing.Point(706, 184)
        Me.cboPage1_06.MenuManager = Me.BarManager1
        Me.cboPage1_06.Name = "cboPage1_06"
        Me.cboPage1_06.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage1_06.Properties.Appearance.Options.UseFont = True
        Me.cboPage1_06.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage1_06.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboPage1_06.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.DropDown, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject7, "", Nothing, Nothing, True)})
        Me.cboPage1_06.Properties.Items.AddRange(New Object() {"Y", "N"})
        Me.cboPage1_06.Properties.ReadOnly = True
        Me.cboPage1_06.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboPage1_06.Size = New System.Drawing.Size(47, 24)
        Me.cboPage1_06.TabIndex = 6
        Me.cboPage1_06.Tag = "ftaxinp"
        '
        'cboPage1_05
        '
        Me.cboPage1_05.EditValue = "Y"
        Me.cboPage1_05.Location = New System.Drawing.Point(706, 150)
        Me.cboPage1_05.MenuManager = Me.BarManager1
        Me.cboPage1_05.Name = "cboPage1_05"
        Me.cboPage1_05.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage1_05.Properties.Appearance.Options.UseFont = True
        Me.cboPage1_05.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage1_05.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboPage1_05.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.DropDown, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject8, "", Nothing, Nothing, True)})
        Me.cboPage1_05.Properties.Items.AddRange(New Object() {"Y", "N"})
        Me.cboPage1_05.Properties.ReadOnly = True
        Me.cboPage1_05.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboPage1_05.Size = New System.Drawing.Size(47, 24)
        Me.cboPage1_05.TabIndex = 5
        Me.cboPage1_05.Tag = "chg_prices"
        '
        'cboPage1_04
        '
        Me.cboPage1_04.EditValue = "D"
        Me.cboPage1_04.Location = New System.Drawing.Point(706, 116)
        Me.cboPage1_04.MenuManager = Me.BarManager1
        Me.cboPage1_04.Name = "cboPage1_04"
        Me.cboPage1_04.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage1_04.Properties.Appearance.Options.UseFont = True
        Me.cboPage1_04.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage1_04.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboPage1_04.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.DropDown, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject9, "", Nothing, Nothing, True)})
        Me.cboPage1_04.Properties.Items.AddRange(New Object() {"D", "A"})
        Me.cboPage1_04.Properties.ReadOnly = True
        Me.cboPage1_04.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboPage1_04.Size = New System.Drawing.Size(47, 24)
        Me.cboPage1_04.TabIndex = 4
        Me.cboPage1_04.Tag = "print_disc_details"
        '
        'cboPage1_03
        '
        Me.cboPage1_03.EditValue = "C"
        Me.cboPage1_03.Location = New System.Drawing.Point(706, 82)
        Me.cboPage1_03.MenuManager = Me.BarManager1
        Me.cboPage1_03.Name = "cboPage1_03"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub

End Class
