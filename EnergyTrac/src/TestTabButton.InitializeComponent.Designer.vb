Partial Class TestTabButton
    Inherits _Base

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar
        Me.btnSave = New DevExpress.XtraBars.BarLargeButtonItem
        Me.btnUndo = New DevExpress.XtraBars.BarLargeButtonItem
        Me.btnPage1 = New DevExpress.XtraBars.BarLargeButtonItem
        Me.btnPage2 = New DevExpress.XtraBars.BarLargeButtonItem
        Me.btnPage3 = New DevExpress.XtraBars.BarLargeButtonItem
        Me.btnPage4 = New DevExpress.XtraBars.BarLargeButtonItem
        Me.btnPage5 = New DevExpress.XtraBars.BarLargeButtonItem
        Me.btnPage6 = New DevExpress.XtraBars.BarLargeButtonItem
        Me.btnPage8 = New DevExpress.XtraBars.BarLargeButtonItem
        Me.btnClose = New DevExpress.XtraBars.BarLargeButtonItem
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl
        Me.lblVersion = New DevExpress.XtraBars.BarStaticItem
        Me.lblCopyright = New DevExpress.XtraBars.BarStaticItem
        Me.btnPage7 = New DevExpress.XtraBars.BarLargeButtonItem
        Me.tabChangeTicket = New DevExpress.XtraTab.XtraTabControl
        Me.pge1 = New DevExpress.XtraTab.XtraTabPage
        Me.txtPage1_11 = New DevExpress.XtraEditors.TextEdit
        Me.txtPage1_09 = New DevExpress.XtraEditors.TextEdit
        Me.txtPage1_08 = New DevExpress.XtraEditors.TextEdit
        Me.txtPage1_07 = New DevExpress.XtraEditors.TextEdit
        Me.txtPage1_06 = New DevExpress.XtraEditors.TextEdit
        Me.txtPage1_05 = New DevExpress.XtraEditors.TextEdit
        Me.txtPage1_01 = New DevExpress.XtraEditors.TextEdit
        Me.txtPage1_04 = New DevExpress.XtraEditors.TextEdit
        Me.txtPage1_10 = New DevExpress.XtraEditors.TextEdit
        Me.txtPage1_03 = New DevExpress.XtraEditors.TextEdit
        Me.cboPage1_12 = New DevExpress.XtraEditors.ComboBoxEdit
        Me.cboPage1_02 = New DevExpress.XtraEditors.ComboBoxEdit
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.lblLabel1 = New DevExpress.XtraEditors.LabelControl
        Me.pge2 = New DevExpress.XtraTab.XtraTabPage
        Me.cboPage2_01 = New DevExpress.XtraEditors.ComboBoxEdit
        Me.cboPage2_11 = New DevExpress.XtraEditors.ComboBoxEdit
        Me.cboPage2_10 = New DevExpress.XtraEditors.ComboBoxEdit
        Me.cboPage2_09 = New DevExpress.XtraEditors.ComboBoxEdit
        Me.cboPage2_08 = New DevExpress.XtraEditors.ComboBoxEdit
        Me.txtPage2_07 = New DevExpress.XtraEditors.TextEdit
        Me.txtPage2_06 = New DevExpress.XtraEditors.TextEdit
        Me.txtPage2_05 = New DevExpress.XtraEditors.TextEdit
        Me.txtPage2_04 = New DevExpress.XtraEditors.TextEdit
        Me.txtPage2_03 = New DevExpress.XtraEditors.TextEdit
        Me.cboPage2_12 = New DevExpress.XtraEditors.ComboBoxEdit
        Me.cboPage2_02 = New DevExpress.XtraEditors.ComboBoxEdit
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl
        Me.pge3 = New DevExpress.XtraTab.XtraTabPage
        Me.txtLPItemNumber12 = New DevExpress.XtraEditors.TextEdit
        Me.txtLPItemNumber11 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl
        Me.txtLPItemNumber10 = New DevExpress.XtraEditors.TextEdit
        Me.txtLPItemNumber9 = New DevExpress.XtraEditors.TextEdit
        Me.txtLPItemNumber8 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl26 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl27 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl28 = New DevExpress.XtraEditors.LabelControl
        Me.txtLPItemNumber7 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl29 = New DevExpress.XtraEditors.LabelControl
        Me.txtLPItemNumber6 = New DevExpress.XtraEditors.TextEdit
        Me.txtLPItemNumber5 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl37 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl38 = New DevExpress.XtraEditors.LabelControl
        Me.txtLPItemNumber4 = New DevExpress.XtraEditors.TextEdit
        Me.txtLPItemNumber3 = New DevExpress.XtraEditors.TextEdit
        Me.txtLPItemNumber2 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl34 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl35 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl36 = New DevExpress.XtraEditors.LabelControl
        Me.txtLPItemNumber1 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl33 = New DevExpress.XtraEditors.LabelControl
        Me.pge4 = New DevExpress.XtraTab.XtraTabPage
        Me.txtSpecialPetroleumItemNumber12 = New DevExpress.XtraEditors.TextEdit
        Me.txtSpecialPetroleumItemNumber11 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl30 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl31 = New DevExpress.XtraEditors.LabelControl
        Me.txtSpecialPetroleumItemNumber10 = New DevExpress.XtraEditors.TextEdit
        Me.txtSpecialPetroleumItemNumber9 = New DevExpress.XtraEditors.TextEdit
        Me.txtSpecialPetroleumItemNumber8 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl32 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl39 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl40 = New DevExpress.XtraEditors.LabelControl
        Me.txtSpecialPetroleumItemNumber7 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl41 = New DevExpress.XtraEditors.LabelControl
        Me.txtSpecialPetroleumItemNumber6 = New DevExpress.XtraEditors.TextEdit
        Me.txtSpecialPetroleumItemNumber5 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl42 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl43 = New DevExpress.XtraEditors.LabelControl
        Me.txtSpecialPetroleumItemNumber4 = New DevExpress.XtraEditors.TextEdit
        Me.txtSpecialPetroleumItemNumber3 = New DevExpress.XtraEditors.TextEdit
        Me.txtSpecialPetroleumItemNumber2 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl44 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl45 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl46 = New DevExpress.XtraEditors.LabelControl
        Me.txtSpecialPetroleumItemNumber1 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl47 = New DevExpress.XtraEditors.LabelControl
        Me.pge5 = New DevExpress.XtraTab.XtraTabPage
        Me.txtPage5_05 = New DevExpress.XtraEditors.TextEdit
        Me.txtPage5_11 = New DevExpress.XtraEditors.TextEdit
        Me.cboPage5_04 = New DevExpress.XtraEditors.ComboBoxEdit
        Me.txtPage5_09 = New DevExpress.XtraEditors.TextEdit
        Me.txtPage5_08 = New DevExpress.XtraEditors.TextEdit
        Me.txtPage5_01 = New DevExpress.XtraEditors.TextEdit
        Me.cboPage5_10 = New DevExpress.XtraEditors.ComboBoxEdit
        Me.txtPage5_07 = New DevExpress.XtraEditors.TextEdit
        Me.txtPage5_06 = New DevExpress.XtraEditors.TextEdit
        Me.txtPage5_03 = New DevExpress.XtraEditors.TextEdit
        Me.cboPage5_02 = New DevExpress.XtraEditors.ComboBoxEdit
        Me.LabelControl48 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl49 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl50 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl51 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl52 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl53 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl54 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl55 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl56 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl57 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl58 = New DevExpress.XtraEditors.LabelControl
        Me.pge6 = New DevExpress.XtraTab.XtraTabPage
        Me.cboPage6_03 = New DevExpress.XtraEditors.ComboBoxEdit
        Me.txtPage6_10 = New DevExpress.XtraEditors.TextEdit
        Me.txtPage6_05 = New DevExpress.XtraEditors.TextEdit
        Me.cboPage6_04 = New DevExpress.XtraEditors.ComboBoxEdit
        Me.txtPage6_09 = New DevExpress.XtraEditors.TextEdit
        Me.txtPage6_08 = New DevExpress.XtraEditors.TextEdit
        Me.txtPage6_02 = New DevExpress.XtraEditors.TextEdit
        Me.txtPage6_07 = New DevExpress.XtraEditors.TextEdit
        Me.txtPage6_06 = New DevExpress.XtraEditors.TextEdit
        Me.cboPage6_01 = New DevExpress.XtraEditors.ComboBoxEdit
        Me.LabelControl59 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl60 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl61 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl62 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl63 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl64 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl65 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl66 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl67 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl68 = New DevExpress.XtraEditors.LabelControl
        Me.pge7 = New DevExpress.XtraTab.XtraTabPage
        Me.cboPage7_07 = New DevExpress.XtraEditors.ComboBoxEdit
        Me.cboPage7_06 = New DevExpress.XtraEditors.ComboBoxEdit
        Me.txtPage7_02 = New DevExpress.XtraEditors.TextEdit
        Me.txtPage7_01 = New DevExpress.XtraEditors.TextEdit
        Me.cboPage7_11 = New DevExpress.XtraEditors.ComboBoxEdit
        Me.cboPage7_10 = New DevExpress.XtraEditors.ComboBoxEdit
        Me.cboPage7_09 = New DevExpress.XtraEditors.ComboBoxEdit
        Me.cboPage7_08 = New DevExpress.XtraEditors.ComboBoxEdit
        Me.txtPage7_05 = New DevExpress.XtraEditors.TextEdit
        Me.txtPage7_04 = New DevExpress.XtraEditors.TextEdit
        Me.txtPage7_03 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl69 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl70 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl71 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl72 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl73 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl74 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl75 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl76 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl77 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl78 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl79 = New DevExpress.XtraEditors.LabelControl
        Me.pge8 = New DevExpress.XtraTab.XtraTabPage
        Me.cboPage8_01 = New DevExpress.XtraEditors.ComboBoxEdit
        Me.txtPage8_04 = New DevExpress.XtraEditors.TextEdit
        Me.txtPage8_03 = New DevExpress.XtraEditors.TextEdit
        Me.txtPage8_02 = New DevExpress.XtraEditors.TextEdit
        Me.txtPage8_10 = New DevExpress.XtraEditors.TextEdit
        Me.txtPage8_05 = New DevExpress.XtraEditors.TextEdit
        Me.cboPage8_07 = New DevExpress.XtraEditors.ComboBoxEdit
        Me.txtPage8_09 = New DevExpress.XtraEditors.TextEdit
        Me.txtPage8_08 = New DevExpress.XtraEditors.TextEdit
        Me.txtPage8_06 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl80 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl81 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl82 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl83 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl84 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl85 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl86 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl87 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl88 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl89 = New DevExpress.XtraEditors.LabelControl
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tabChangeTicket, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabChangeTicket.SuspendLayout()
        Me.pge1.SuspendLayout()
        CType(Me.txtPage1_11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPage1_09.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPage1_08.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPage1_07.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPage1_06.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPage1_05.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPage1_01.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPage1_04.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPage1_10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPage1_03.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPage1_12.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPage1_02.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pge2.SuspendLayout()
        CType(Me.cboPage2_01.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPage2_11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPage2_10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPage2_09.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPage2_08.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPage2_07.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPage2_06.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPage2_05.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPage2_04.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPage2_03.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPage2_12.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPage2_02.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pge3.SuspendLayout()
        CType(Me.txtLPItemNumber12.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLPItemNumber11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLPItemNumber10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLPItemNumber9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLPItemNumber8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLPItemNumber7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLPItemNumber6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLPItemNumber5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLPItemNumber4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLPItemNumber3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLPItemNumber2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLPItemNumber1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pge4.SuspendLayout()
        CType(Me.txtSpecialPetroleumItemNumber12.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialPetroleumItemNumber11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialPetroleumItemNumber10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialPetroleumItemNumber9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialPetroleumItemNumber8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialPetroleumItemNumber7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialPetroleumItemNumber6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialPetroleumItemNumber5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialPetroleumItemNumber4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialPetroleumItemNumber3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialPetroleumItemNumber2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialPetroleumItemNumber1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pge5.SuspendLayout()
        CType(Me.txtPage5_05.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPage5_11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPage5_04.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPage5_09.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPage5_08.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPage5_01.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPage5_10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPage5_07.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPage5_06.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPage5_03.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPage5_02.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pge6.SuspendLayout()
        CType(Me.cboPage6_03.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPage6_10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPage6_05.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPage6_04.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPage6_09.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPage6_08.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPage6_02.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPage6_07.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPage6_06.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPage6_01.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pge7.SuspendLayout()
        CType(Me.cboPage7_07.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPage7_06.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPage7_02.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPage7_01.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPage7_11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPage7_10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPage7_09.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPage7_08.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPage7_05.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPage7_04.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPage7_03.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pge8.SuspendLayout()
        CType(Me.cboPage8_01.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPage8_04.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPage8_03.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPage8_02.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPage8_10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPage8_05.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPage8_07.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPage8_09.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPage8_08.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPage8_06.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnClose, Me.btnSave, Me.lblVersion, Me.lblCopyright, Me.btnUndo, Me.btnPage1, Me.btnPage2, Me.btnPage3, Me.btnPage4, Me.btnPage5, Me.btnPage6, Me.btnPage7, Me.btnPage8})
        Me.BarManager1.MaxItemId = 14
        '
        'Bar1
        '
        Me.Bar1.BarItemHorzIndent = 13
        Me.Bar1.BarItemVertIndent = 5
        Me.Bar1.BarName = "Tools"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnSave, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnUndo), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPage1, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPage2), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPage3), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPage4), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPage5), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPage6), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPage8), New DevExpress.XtraBars.LinkPersistInfo(Me.btnClose, True)})
        Me.Bar1.OptionsBar.AllowQuickCustomization = False
        Me.Bar1.OptionsBar.DrawDragBorder = False
        Me.Bar1.OptionsBar.UseWholeRow = True
        Me.Bar1.Text = "Tools"
        '
        'btnSave
        '
        Me.btnSave.Caption = "Save"
        Me.btnSave.Id = 1
        Me.btnSave.LargeGlyph = My.Resources.Resources.MoveUp
        Me.btnSave.Name = "btnSave"
        '
        'btnUndo
        '
        Me.btnUndo.Caption = "Undo"
        Me.btnUndo.Id = 5
        Me.btnUndo.LargeGlyph = My.Resources.Resources.MoveDown
        Me.btnUndo.Name = "btnUndo"
        '
        'btnPage1
        '
        Me.btnPage1.Caption = "View CustomerSpecial Pricing"
        Me.btnPage1.Id = 6
        Me.btnPage1.LargeGlyph = My.Resources.Resources.Page
        Me.btnPage1.Name = "btnPage1"
        '
        'btnPage2
        '
        Me.btnPage2.Caption = "ViewFuelTax Exception"
        Me.btnPage2.Id = 7
        Me.btnPage2.LargeGlyph = My.Resources.Resources.Page
        Me.btnPage2.Name = "btnPage2"
        '
        'btnPage3
        '
        Me.btnPage3.Caption = "View Customer Bookings"
        Me.btnPage3.Id = 8
        Me.btnPage3.LargeGlyph = My.Resources.Resources.Page
        Me.btnPage3.Name = "btnPage3"
        '
        'btnPage4
        '
        Me.btnPage4.Caption = "View CustomerSplits"
        Me.btnPage4.Id = 9
        Me.btnPage4.LargeGlyph = My.Resources.Resources.Page
        Me.btnPage4.Name = "btnPage4"
        '
        'btnPage5
        '
        Me.btnPage5.Caption = "Page 5"
        Me.btnPage5.Id = 10
        Me.btnPage5.LargeGlyph = My.Resources.Resources.Page
        Me.btnPage5.Name = "btnPage5"
        '
        'btnPage6
        '
        Me.btnPage6.Caption = "Page 6"
        Me.btnPage6.Id = 11
        Me.btnPage6.LargeGlyph = My.Resources.Resources.Page
        Me.btnPage6.Name = "btnPage6"
        '
        'btnPage8
        '
        Me.btnPage8.Caption = "Drive Map"
        Me.btnPage8.Id = 13
        Me.btnPage8.LargeGlyph = My.Resources.Resources.Page
        Me.btnPage8.Name = "btnPage8"
        '
        'btnClose
        '
        Me.btnClose.Caption = "Close"
        Me.btnClose.Id = 0
        Me.btnClose.LargeGlyph = My.Resources.Resources.Close
        Me.btnClose.Name = "btnClose"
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
        Me.lblVersion.Border = DevExpress.XtraEditors.Controls.BorderStyles.Default
        Me.lblVersion.Caption = "Energy Trac 4.0.1.101206"
        Me.lblVersion.Id = 3
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'lblCopyright
        '
        Me.lblCopyright.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.lblCopyright.Border = DevExpress.XtraEditors.Controls.BorderStyles.Default
        Me.lblCopyright.Caption = "© Ridgeline Software, an braneTra company"
        Me.lblCopyright.Id = 4
        Me.lblCopyright.Name = "lblCopyright"
        Me.lblCopyright.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'btnPage7
        '
        Me.btnPage7.Caption = "Page 7"
        Me.btnPage7.Id = 12
        Me.btnPage7.LargeGlyph = My.Resources.Resources.Page
        Me.btnPage7.Name = "btnPage7"
        '
        'tabChangeTicket
        '
        Me.tabChangeTicket.AppearancePage.Header.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.tabChangeTicket.AppearancePage.Header.Options.UseFont = True
        Me.tabChangeTicket.Location = New System.Drawing.Point(6, 72)
        Me.tabChangeTicket.Name = "tabChangeTicket"
        Me.tabChangeTicket.SelectedTabPage = Me.pge1
        Me.tabChangeTicket.Size = New System.Drawing.Size(773, 451)
        Me.tabChangeTicket.TabIndex = 0
        Me.tabChangeTicket.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.pge1, Me.pge2, Me.pge3, Me.pge4, Me.pge5, Me.pge6, Me.pge7, Me.pge8})
        Me.tabChangeTicket.TabPageWidth = 75
        '
        'pge1
        '
        Me.pge1.Controls.Add(Me.txtPage1_11)
        Me.pge1.Controls.Add(Me.txtPage1_09)
        Me.pge1.Controls.Add(Me.txtPage1_08)
        Me.pge1.Controls.Add(Me.txtPage1_07)
        Me.pge1.Controls.Add(Me.txtPage1_06)
        Me.pge1.Controls.Add(Me.txtPage1_05)
        Me.pge1.Controls.Add(Me.txtPage1_01)
        Me.pge1.Controls.Add(Me.txtPage1_04)
        Me.pge1.Controls.Add(Me.txtPage1_10)
        Me.pge1.Controls.Add(Me.txtPage1_03)
        Me.pge1.Controls.Add(Me.cboPage1_12)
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
        Me.pge1.Name = "pge1"
        Me.pge1.Size = New System.Drawing.Size(770, 419)
        Me.pge1.Text = "Page 1"
        '
        'txtPage1_11
        '
        Me.txtPage1_11.EditValue = "0"
        Me.txtPage1_11.Location = New System.Drawing.Point(706, 354)
        Me.txtPage1_11.MenuManager = Me.BarManager1
        Me.txtPage1_11.Name = "txtPage1_11"
        Me.txtPage1_11.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage1_11.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage1_11.Properties.Appearance.Options.UseFont = True
        Me.txtPage1_11.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage1_11.Properties.AutoHeight = False
        Me.txtPage1_11.Size = New System.Drawing.Size(47, 25)
        Me.txtPage1_11.TabIndex = 10
        '
        'txtPage1_09
        '
        Me.txtPage1_09.EditValue = "507000006"
        Me.txtPage1_09.Location = New System.Drawing.Point(665, 287)
        Me.txtPage1_09.MenuManager = Me.BarManager1
        Me.txtPage1_09.Name = "txtPage1_09"
        Me.txtPage1_09.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage1_09.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage1_09.Properties.Appearance.Options.UseFont = True
        Me.txtPage1_09.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage1_09.Properties.AutoHeight = False
        Me.txtPage1_09.Size = New System.Drawing.Size(88, 25)
        Me.txtPage1_09.TabIndex = 8
        '
        'txtPage1_08
        '
        Me.txtPage1_08.EditValue = "507P00324"
        Me.txtPage1_08.Location = New System.Drawing.Point(665, 253)
        Me.txtPage1_08.MenuManager = Me.BarManager1
        Me.txtPage1_08.Name = "txtPage1_08"
        Me.txtPage1_08.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage1_08.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage1_08.Properties.Appearance.Options.UseFont = True
        Me.txtPage1_08.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage1_08.Properties.AutoHeight = False
        Me.txtPage1_08.Size = New System.Drawing.Size(88, 25)
        Me.txtPage1_08.TabIndex = 7
        '
        'txtPage1_07
        '
        Me.txtPage1_07.EditValue = "507000212"
        Me.txtPage1_07.Location = New System.Drawing.Point(665, 218)
        Me.txtPage1_07.MenuManager = Me.BarManager1
        Me.txtPage1_07.Name = "txtPage1_07"
        Me.txtPage1_07.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage1_07.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage1_07.Properties.Appearance.Options.UseFont = True
        Me.txtPage1_07.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage1_07.Properties.AutoHeight = False
        Me.txtPage1_07.Size = New System.Drawing.Size(88, 25)
        Me.txtPage1_07.TabIndex = 6
        '
        'txtPage1_06
        '
        Me.txtPage1_06.EditValue = "507003345"
        Me.txtPage1_06.Location = New System.Drawing.Point(665, 184)
        Me.txtPage1_06.MenuManager = Me.BarManager1
        Me.txtPage1_06.Name = "txtPage1_06"
        Me.txtPage1_06.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage1_06.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage1_06.Properties.Appearance.Options.UseFont = True
        Me.txtPage1_06.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage1_06.Properties.AutoHeight = False
        Me.txtPage1_06.Size = New System.Drawing.Size(88, 25)
        Me.txtPage1_06.TabIndex = 5
        '
        'txtPage1_05
        '
        Me.txtPage1_05.EditValue = "507717737"
        Me.txtPage1_05.Location = New System.Drawing.Point(665, 150)
        Me.txtPage1_05.MenuManager = Me.BarManager1
        Me.txtPage1_05.Name = "txtPage1_05"
        Me.txtPage1_05.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage1_05.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage1_05.Properties.Appearance.Options.UseFont = True
        Me.txtPage1_05.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage1_05.Properties.AutoHeight = False
        Me.txtPage1_05.Size = New System.Drawing.Size(88, 25)
        Me.txtPage1_05.TabIndex = 4
        '
        'txtPage1_01
        '
        Me.txtPage1_01.EditValue = "IN"
        Me.txtPage1_01.Location = New System.Drawing.Point(706, 14)
        Me.txtPage1_01.MenuManager = Me.BarManager1
        Me.txtPage1_01.Name = "txtPage1_01"
        Me.txtPage1_01.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage1_01.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage1_01.Properties.Appearance.Options.UseFont = True
        Me.txtPage1_01.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage1_01.Properties.AutoHeight = False
        Me.txtPage1_01.Size = New System.Drawing.Size(47, 25)
        Me.txtPage1_01.TabIndex = 0
        '
        'txtPage1_04
        '
        Me.txtPage1_04.EditValue = "01/01/2003"
        Me.txtPage1_04.Location = New System.Drawing.Point(665, 115)
        Me.txtPage1_04.MenuManager = Me.BarManager1
        Me.txtPage1_04.Name = "txtPage1_04"
        Me.txtPage1_04.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage1_04.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage1_04.Properties.Appearance.Options.UseFont = True
        Me.txtPage1_04.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage1_04.Properties.AutoHeight = False
        Me.txtPage1_04.Size = New System.Drawing.Size(88, 25)
        Me.txtPage1_04.TabIndex = 3
        '
        'txtPage1_10
        '
        Me.txtPage1_10.EditValue = "0"
        Me.txtPage1_10.Location = New System.Drawing.Point(706, 320)
        Me.txtPage1_10.MenuManager = Me.BarManager1
        Me.txtPage1_10.Name = "txtPage1_10"
        Me.txtPage1_10.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage1_10.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage1_10.Properties.Appearance.Options.UseFont = True
        Me.txtPage1_10.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage1_10.Properties.AutoHeight = False
        Me.txtPage1_10.Size = New System.Drawing.Size(47, 25)
        Me.txtPage1_10.TabIndex = 9
        '
        'txtPage1_03
        '
        Me.txtPage1_03.EditValue = "RIDGELINE"
        Me.txtPage1_03.Location = New System.Drawing.Point(665, 81)
        Me.txtPage1_03.MenuManager = Me.BarManager1
        Me.txtPage1_03.Name = "txtPage1_03"
        Me.txtPage1_03.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage1_03.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage1_03.Properties.Appearance.Options.UseFont = True
        Me.txtPage1_03.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage1_03.Properties.AutoHeight = False
        Me.txtPage1_03.Size = New System.Drawing.Size(88, 25)
        Me.txtPage1_03.TabIndex = 2
        '
        'cboPage1_12
        '
        Me.cboPage1_12.EditValue = "N"
        Me.cboPage1_12.Location = New System.Drawing.Point(706, 388)
        Me.cboPage1_12.MenuManager = Me.BarManager1
        Me.cboPage1_12.Name = "cboPage1_12"
        Me.cboPage1_12.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage1_12.Properties.Appearance.Options.UseFont = True
        Me.cboPage1_12.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage1_12.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboPage1_12.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboPage1_12.Properties.Items.AddRange(New Object() {"Y", "N"})
        Me.cboPage1_12.Size = New System.Drawing.Size(47, 24)
        Me.cboPage1_12.TabIndex = 11
        '
        'cboPage1_02
        '
        Me.cboPage1_02.EditValue = "Y"
        Me.cboPage1_02.Location = New System.Drawing.Point(706, 48)
        Me.cboPage1_02.MenuManager = Me.BarManager1
        Me.cboPage1_02.Name = "cboPage1_02"
        Me.cboPage1_02.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage1_02.Properties.Appearance.Options.UseFont = True
        Me.cboPage1_02.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage1_02.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboPage1_02.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboPage1_02.Properties.Items.AddRange(New Object() {"Y", "N"})
        Me.cboPage1_02.Size = New System.Drawing.Size(47, 24)
        Me.cboPage1_02.TabIndex = 1
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl8.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl8.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl8.Location = New System.Drawing.Point(19, 391)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl8.TabIndex = 91
        Me.LabelControl8.Text = "12. Enable Auto-Splitting of LCR/MID:COM gallons"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl9.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl9.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl9.Location = New System.Drawing.Point(19, 357)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl9.TabIndex = 90
        Me.LabelControl9.Text = "11. Which interface is used on the tankwagon? (1=SmartLink 2=LCR 3=eCount 0=None" & _
            ")"
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl10.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl10.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl10.Location = New System.Drawing.Point(19, 323)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl10.TabIndex = 89
        Me.LabelControl10.Text = "10. Does this tankwagon have a meter interface? (0=No Meters 1,2=Number of Meters" & _
            ")"
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl11.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl11.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl11.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl11.Location = New System.Drawing.Point(19, 289)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl11.TabIndex = 88
        Me.LabelControl11.Text = "9.  Last receipt of payment ticket number used"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl1.Location = New System.Drawing.Point(19, 255)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl1.TabIndex = 87
        Me.LabelControl1.Text = "8.  Last delivery document number used"
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
    End Sub

End Class
