Partial Class ChangePSRConfiguration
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
        Me.btnPage7 = New DevExpress.XtraBars.BarLargeButtonItem
        Me.btnPage8 = New DevExpress.XtraBars.BarLargeButtonItem
        Me.btnPage9 = New DevExpress.XtraBars.BarLargeButtonItem
        Me.btnClose = New DevExpress.XtraBars.BarLargeButtonItem
        Me.btnHelp = New DevExpress.XtraBars.BarLargeButtonItem
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl
        Me.lblVersion = New DevExpress.XtraBars.BarStaticItem
        Me.lblCopyright = New DevExpress.XtraBars.BarStaticItem
        Me.tabChangeTicket = New DevExpress.XtraTab.XtraTabControl
        Me.tab1 = New DevExpress.XtraTab.XtraTabPage
        Me.ComboBoxEdit2 = New DevExpress.XtraEditors.ComboBoxEdit
        Me.LabelControl100 = New DevExpress.XtraEditors.LabelControl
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
        Me.tab2 = New DevExpress.XtraTab.XtraTabPage
        Me.cboPage2_13 = New DevExpress.XtraEditors.ComboBoxEdit
        Me.LabelControl104 = New DevExpress.XtraEditors.LabelControl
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
        Me.tab3 = New DevExpress.XtraTab.XtraTabPage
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
        Me.tab4 = New DevExpress.XtraTab.XtraTabPage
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
        Me.tab5 = New DevExpress.XtraTab.XtraTabPage
        Me.cboPage5_14 = New DevExpress.XtraEditors.ComboBoxEdit
        Me.LabelControl102 = New DevExpress.XtraEditors.LabelControl
        Me.cboPage5_13 = New DevExpress.XtraEditors.ComboBoxEdit
        Me.LabelControl91 = New DevExpress.XtraEditors.LabelControl
        Me.txtPage5_05 = New DevExpress.XtraEditors.TextEdit
        Me.txtPage5_10 = New DevExpress.XtraEditors.TextEdit
        Me.cboPage5_04 = New DevExpress.XtraEditors.ComboBoxEdit
        Me.txtPage5_08 = New DevExpress.XtraEditors.TextEdit
        Me.txtPage5_01 = New DevExpress.XtraEditors.TextEdit
        Me.cboPage5_09 = New DevExpress.XtraEditors.ComboBoxEdit
        Me.txtPage5_07 = New DevExpress.XtraEditors.TextEdit
        Me.txtPage5_06 = New DevExpress.XtraEditors.TextEdit
        Me.txtPage5_03 = New DevExpress.XtraEditors.TextEdit
        Me.cboPage5_02 = New DevExpress.XtraEditors.ComboBoxEdit
        Me.LabelControl48 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl49 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl51 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl52 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl53 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl54 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl55 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl56 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl57 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl58 = New DevExpress.XtraEditors.LabelControl
        Me.tab6 = New DevExpress.XtraTab.XtraTabPage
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
        Me.tab7 = New DevExpress.XtraTab.XtraTabPage
        Me.ComboBoxEdit1 = New DevExpress.XtraEditors.ComboBoxEdit
        Me.LabelControl90 = New DevExpress.XtraEditors.LabelControl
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
        Me.tab8 = New DevExpress.XtraTab.XtraTabPage
        Me.txtPage8_08 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl94 = New DevExpress.XtraEditors.LabelControl
        Me.cboPage8_01 = New DevExpress.XtraEditors.ComboBoxEdit
        Me.LabelControl93 = New DevExpress.XtraEditors.LabelControl
        Me.cboPage8_02 = New DevExpress.XtraEditors.ComboBoxEdit
        Me.txtPage8_05 = New DevExpress.XtraEditors.TextEdit
        Me.txtPage8_04 = New DevExpress.XtraEditors.TextEdit
        Me.txtPage8_03 = New DevExpress.XtraEditors.TextEdit
        Me.txtPage8_11 = New DevExpress.XtraEditors.TextEdit
        Me.txtPage8_06 = New DevExpress.XtraEditors.TextEdit
        Me.cboPage8_08 = New DevExpress.XtraEditors.ComboBoxEdit
        Me.txtPage8_10 = New DevExpress.XtraEditors.TextEdit
        Me.txtPage8_09 = New DevExpress.XtraEditors.TextEdit
        Me.txtPage8_07 = New DevExpress.XtraEditors.TextEdit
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
        Me.Page9 = New DevExpress.XtraTab.XtraTabPage
        Me.cboPage5_12 = New DevExpress.XtraEditors.ComboBoxEdit
        Me.LabelControl92 = New DevExpress.XtraEditors.LabelControl
        Me.cboPage5_11 = New DevExpress.XtraEditors.ComboBoxEdit
        Me.LabelControl50 = New DevExpress.XtraEditors.LabelControl
        Me.txt98 = New DevExpress.XtraEditors.TextEdit
        Me.txt97 = New DevExpress.XtraEditors.TextEdit
        Me.txt96 = New DevExpress.XtraEditors.TextEdit
        Me.txt94 = New DevExpress.XtraEditors.TextEdit
        Me.txt95 = New DevExpress.XtraEditors.TextEdit
        Me.txt92 = New DevExpress.XtraEditors.TextEdit
        Me.txt93 = New DevExpress.XtraEditors.TextEdit
        Me.txt91 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl96 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl101 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl95 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl99 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl98 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl97 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl103 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl105 = New DevExpress.XtraEditors.LabelControl
        Me.ToolTipController1 = New DevExpress.Utils.ToolTipController(Me.components)
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tabChangeTicket, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabChangeTicket.SuspendLayout()
        Me.tab1.SuspendLayout()
        CType(Me.ComboBoxEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.tab2.SuspendLayout()
        CType(Me.cboPage2_13.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.tab3.SuspendLayout()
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
        Me.tab4.SuspendLayout()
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
        Me.tab5.SuspendLayout()
        CType(Me.cboPage5_14.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPage5_13.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPage5_05.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPage5_10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPage5_04.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPage5_08.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPage5_01.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPage5_09.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPage5_07.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPage5_06.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPage5_03.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPage5_02.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tab6.SuspendLayout()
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
        Me.tab7.SuspendLayout()
        CType(Me.ComboBoxEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.tab8.SuspendLayout()
        CType(Me.txtPage8_08.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPage8_01.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPage8_02.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPage8_05.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPage8_04.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPage8_03.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPage8_11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPage8_06.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPage8_08.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPage8_10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPage8_09.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPage8_07.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Page9.SuspendLayout()
        CType(Me.cboPage5_12.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPage5_11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt98.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt97.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt96.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt94.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt95.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt92.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt93.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt91.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'BarManager1
        Me.BarManager1.AllowCustomization = False
        Me.BarManager1.AllowQuickCustomization = False
        Me.BarManager1.AllowShowToolbarsPopup = False
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnClose, Me.btnSave, Me.lblVersion, Me.lblCopyright, Me.btnUndo, Me.btnPage1, Me.btnPage2, Me.btnPage3, Me.btnPage4, Me.btnPage5, Me.btnPage6, Me.btnPage7, Me.btnPage8, Me.btnHelp, Me.btnPage9})
        Me.BarManager1.MaxItemId = 16
        'Bar1
        Me.Bar1.BarItemHorzIndent = 7
        Me.Bar1.BarItemVertIndent = 5
        Me.Bar1.BarName = "Tools"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnSave, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnUndo), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPage1, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPage2), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPage3), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPage4), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPage5), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPage6), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPage7), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPage8), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPage9), New DevExpress.XtraBars.LinkPersistInfo(Me.btnClose, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnHelp)})
        Me.Bar1.OptionsBar.AllowQuickCustomization = False
        Me.Bar1.OptionsBar.DrawDragBorder = False
        Me.Bar1.OptionsBar.UseWholeRow = True
        Me.Bar1.Text = "Tools"
        'btnSave
        Me.btnSave.Caption = "Save"
        Me.btnSave.Id = 1
        Me.btnSave.LargeGlyph = My.Resources.Resources.Save
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        'btnUndo
        Me.btnUndo.Caption = "Undo"
        Me.btnUndo.Id = 5
        Me.btnUndo.LargeGlyph = My.Resources.Resources.Undo
        Me.btnUndo.Name = "btnUndo"
        Me.btnUndo.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        'btnPage1
        Me.btnPage1.Caption = "Page 1"
        Me.btnPage1.Id = 6
        Me.btnPage1.LargeGlyph = My.Resources.Resources.Page
        Me.btnPage1.Name = "btnPage1"
        'btnPage2
        Me.btnPage2.Caption = "Page 2"
        Me.btnPage2.Id = 7
        Me.btnPage2.LargeGlyph = My.Resources.Resources.Page
        Me.btnPage2.Name = "btnPage2"
        'btnPage3
        Me.btnPage3.Caption = "LP Items"
        Me.btnPage3.Id = 8
        Me.btnPage3.LargeGlyph = My.Resources.Resources.Page
        Me.btnPage3.Name = "btnPage3"
        'btnPage4
        Me.btnPage4.Caption = "Spec Petro"
        Me.btnPage4.Id = 9
        Me.btnPage4.LargeGlyph = My.Resources.Resources.Page
        Me.btnPage4.Name = "btnPage4"
        'btnPage5
        Me.btnPage5.Caption = "Page 5"
        Me.btnPage5.Id = 10
        Me.btnPage5.LargeGlyph = My.Resources.Resources.Page
        Me.btnPage5.Name = "btnPage5"
        'btnPage6
        Me.btnPage6.Caption = "Page 6"
        Me.btnPage6.Id = 11
        Me.btnPage6.LargeGlyph = My.Resources.Resources.Page
        Me.btnPage6.Name = "btnPage6"
        'btnPage7
        Me.btnPage7.Caption = "Page 7"
        Me.btnPage7.Id = 12
        Me.btnPage7.LargeGlyph = My.Resources.Resources.Page
        Me.btnPage7.Name = "btnPage7"
        'btnPage8
        Me.btnPage8.Caption = "Drive Map"
        Me.btnPage8.Id = 13
        Me.btnPage8.LargeGlyph = My.Resources.Resources.Page
        Me.btnPage8.Name = "btnPage8"
        'btnPage9
        Me.btnPage9.Caption = "Page 9"
        Me.btnPage9.Id = 15
        Me.btnPage9.LargeGlyph = My.Resources.Resources.Page
        Me.btnPage9.Name = "btnPage9"
        'btnClose
        Me.btnClose.Caption = "Close"
        Me.btnClose.Id = 0
        Me.btnClose.LargeGlyph = My.Resources.Resources.Close
        Me.btnClose.Name = "btnClose"
        'btnHelp
        Me.btnHelp.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.btnHelp.Glyph = My.Resources.Resources.Help
        Me.btnHelp.Id = 14
        Me.btnHelp.Name = "btnHelp"
        'barDockControlTop
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(784, 73)
        'barDockControlBottom
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 527)
        Me.barDockControlBottom.Size = New System.Drawing.Size(784, 0)
        'barDockControlLeft
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 73)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 454)
        'barDockControlRight
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(784, 73)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 454)
        'lblVersion
        Me.lblVersion.Border = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblVersion.Caption = "Energy Trac 4.0.1.101206"
        Me.lblVersion.Id = 3
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.TextAlignment = System.Drawing.StringAlignment.Near
        'lblCopyright
        Me.lblCopyright.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.lblCopyright.Border = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblCopyright.Caption = "© Northwind Systems, an braneTra company"
        Me.lblCopyright.Id = 4
        Me.lblCopyright.Name = "lblCopyright"
        Me.lblCopyright.TextAlignment = System.Drawing.StringAlignment.Near
        'tabChangeTicket
        Me.tabChangeTicket.AppearancePage.Header.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.tabChangeTicket.AppearancePage.Header.Options.UseFont = True
        Me.tabChangeTicket.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabChangeTicket.Location = New System.Drawing.Point(0, 73)
        Me.tabChangeTicket.Name = "tabChangeTicket"
        Me.tabChangeTicket.SelectedTabPage = Me.tab1
        Me.tabChangeTicket.ShowTabHeader = DevExpress.Utils.DefaultBoolean.False
        Me.tabChangeTicket.Size = New System.Drawing.Size(784, 454)
        Me.tabChangeTicket.TabIndex = 0
        Me.tabChangeTicket.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tab1, Me.tab2, Me.tab3, Me.tab4, Me.tab5, Me.tab6, Me.tab7, Me.tab8, Me.Page9})
        Me.tabChangeTicket.TabPageWidth = 75
        'tab1
        Me.tab1.Controls.Add(Me.ComboBoxEdit2)
        Me.tab1.Controls.Add(Me.LabelControl100)
        Me.tab1.Controls.Add(Me.txtPage1_11)
        Me.tab1.Controls.Add(Me.txtPage1_09)
        Me.tab1.Controls.Add(Me.txtPage1_08)
        Me.tab1.Controls.Add(Me.txtPage1_07)
        Me.tab1.Controls.Add(Me.txtPage1_06)
        Me.tab1.Controls.Add(Me.txtPage1_05)
        Me.tab1.Controls.Add(Me.txtPage1_01)
        Me.tab1.Controls.Add(Me.txtPage1_04)
        Me.tab1.Controls.Add(Me.txtPage1_10)
        Me.tab1.Controls.Add(Me.txtPage1_03)
        Me.tab1.Controls.Add(Me.cboPage1_12)
        Me.tab1.Controls.Add(Me.cboPage1_02)
        Me.tab1.Controls.Add(Me.LabelControl8)
        Me.tab1.Controls.Add(Me.LabelControl9)
        Me.tab1.Controls.Add(Me.LabelControl10)
        Me.tab1.Controls.Add(Me.LabelControl11)
        Me.tab1.Controls.Add(Me.LabelControl1)
        Me.tab1.Controls.Add(Me.LabelControl2)
        Me.tab1.Controls.Add(Me.LabelControl6)
        Me.tab1.Controls.Add(Me.LabelControl7)
        Me.tab1.Controls.Add(Me.LabelControl4)
        Me.tab1.Controls.Add(Me.LabelControl5)
        Me.tab1.Controls.Add(Me.LabelControl3)
        Me.tab1.Controls.Add(Me.lblLabel1)
        Me.tab1.Name = "tab1"
        Me.tab1.Size = New System.Drawing.Size(781, 447)
        Me.tab1.Text = "Page 1"
        'ComboBoxEdit2
        Me.ComboBoxEdit2.EditValue = "N"
        Me.ComboBoxEdit2.Location = New System.Drawing.Point(706, 419)
        Me.ComboBoxEdit2.MenuManager = Me.BarManager1
        Me.ComboBoxEdit2.Name = "ComboBoxEdit2"
        Me.ComboBoxEdit2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.ComboBoxEdit2.Properties.Appearance.Options.UseFont = True
        Me.ComboBoxEdit2.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.ComboBoxEdit2.Properties.AppearanceDropDown.Options.UseFont = True
        Me.ComboBoxEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit2.Properties.Items.AddRange(New Object() {"Y", "N"})
        Me.ComboBoxEdit2.Properties.ReadOnly = True
        Me.ComboBoxEdit2.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEdit2.Size = New System.Drawing.Size(47, 24)
        Me.ComboBoxEdit2.TabIndex = 93
        Me.ComboBoxEdit2.Tag = "MeterReconcilation"
        'LabelControl100
        Me.LabelControl100.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl100.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl100.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl100.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl100.Location = New System.Drawing.Point(19, 421)
        Me.LabelControl100.Name = "LabelControl100"
        Me.LabelControl100.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl100.TabIndex = 92
        Me.LabelControl100.Text = "13. Meter Reconciliation"
        'txtPage1_11
        Me.txtPage1_11.EditValue = "3"
        Me.txtPage1_11.Location = New System.Drawing.Point(706, 363)
        Me.txtPage1_11.MenuManager = Me.BarManager1
        Me.txtPage1_11.Name = "txtPage1_11"
        Me.txtPage1_11.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage1_11.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage1_11.Properties.Appearance.Options.UseFont = True
        Me.txtPage1_11.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage1_11.Properties.AutoHeight = False
        Me.txtPage1_11.Properties.Mask.EditMask = "d"
        Me.txtPage1_11.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtPage1_11.Properties.ReadOnly = True
        Me.txtPage1_11.Size = New System.Drawing.Size(47, 25)
        Me.txtPage1_11.TabIndex = 11
        Me.txtPage1_11.Tag = "mtr_if_typ"
        'txtPage1_09
        Me.txtPage1_09.EditValue = "019000000"
        Me.txtPage1_09.Location = New System.Drawing.Point(665, 296)
        Me.txtPage1_09.MenuManager = Me.BarManager1
        Me.txtPage1_09.Name = "txtPage1_09"
        Me.txtPage1_09.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage1_09.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage1_09.Properties.Appearance.Options.UseFont = True
        Me.txtPage1_09.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage1_09.Properties.AutoHeight = False
        Me.txtPage1_09.Properties.Mask.EditMask = "\w{0,20}"
        Me.txtPage1_09.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.txtPage1_09.Properties.ReadOnly = True
        Me.txtPage1_09.Size = New System.Drawing.Size(88, 25)
        Me.txtPage1_09.TabIndex = 9
        Me.txtPage1_09.Tag = "last_rpay"
        'txtPage1_08
        Me.txtPage1_08.EditValue = "019000000"
        Me.txtPage1_08.Location = New System.Drawing.Point(665, 262)
        Me.txtPage1_08.MenuManager = Me.BarManager1
        Me.txtPage1_08.Name = "txtPage1_08"
        Me.txtPage1_08.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage1_08.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage1_08.Properties.Appearance.Options.UseFont = True
        Me.txtPage1_08.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage1_08.Properties.AutoHeight = False
        Me.txtPage1_08.Properties.Mask.EditMask = "\w{0,20}"
        Me.txtPage1_08.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.txtPage1_08.Properties.ReadOnly = True
        Me.txtPage1_08.Size = New System.Drawing.Size(88, 25)
        Me.txtPage1_08.TabIndex = 8
        Me.txtPage1_08.Tag = "last_deld"
        'txtPage1_07
        Me.txtPage1_07.EditValue = "019000002"
        Me.txtPage1_07.Location = New System.Drawing.Point(665, 227)
        Me.txtPage1_07.MenuManager = Me.BarManager1
        Me.txtPage1_07.Name = "txtPage1_07"
        Me.txtPage1_07.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage1_07.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage1_07.Properties.Appearance.Options.UseFont = True
        Me.txtPage1_07.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage1_07.Properties.AutoHeight = False
        Me.txtPage1_07.Properties.Mask.EditMask = "\w{0,20}"
        Me.txtPage1_07.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.txtPage1_07.Properties.ReadOnly = True
        Me.txtPage1_07.Size = New System.Drawing.Size(88, 25)
        Me.txtPage1_07.TabIndex = 7
        Me.txtPage1_07.Tag = "last_tran"
        'txtPage1_06
        Me.txtPage1_06.EditValue = "019000001"
        Me.txtPage1_06.Location = New System.Drawing.Point(665, 193)
        Me.txtPage1_06.MenuManager = Me.BarManager1
        Me.txtPage1_06.Name = "txtPage1_06"
        Me.txtPage1_06.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage1_06.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage1_06.Properties.Appearance.Options.UseFont = True
        Me.txtPage1_06.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage1_06.Properties.AutoHeight = False
        Me.txtPage1_06.Properties.Mask.EditMask = "\w{0,20}"
        Me.txtPage1_06.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.txtPage1_06.Properties.ReadOnly = True
        Me.txtPage1_06.Size = New System.Drawing.Size(88, 25)
        Me.txtPage1_06.TabIndex = 6
        Me.txtPage1_06.Tag = "last_ladr"
        'txtPage1_05
        Me.txtPage1_05.EditValue = "019000022"
        Me.txtPage1_05.Location = New System.Drawing.Point(665, 159)
        Me.txtPage1_05.MenuManager = Me.BarManager1
        Me.txtPage1_05.Name = "txtPage1_05"
        Me.txtPage1_05.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage1_05.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage1_05.Properties.Appearance.Options.UseFont = True
        Me.txtPage1_05.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage1_05.Properties.AutoHeight = False
        Me.txtPage1_05.Properties.Mask.EditMask = "\w{0,20}"
        Me.txtPage1_05.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.txtPage1_05.Properties.ReadOnly = True
        Me.txtPage1_05.Size = New System.Drawing.Size(88, 25)
        Me.txtPage1_05.TabIndex = 5
        Me.txtPage1_05.Tag = "last_tick"
        'txtPage1_01
        Me.txtPage1_01.EditValue = "IN"
        Me.txtPage1_01.Location = New System.Drawing.Point(706, 23)
        Me.txtPage1_01.MenuManager = Me.BarManager1
        Me.txtPage1_01.Name = "txtPage1_01"
        Me.txtPage1_01.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage1_01.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage1_01.Properties.Appearance.Options.UseFont = True
        Me.txtPage1_01.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage1_01.Properties.AutoHeight = False
        Me.txtPage1_01.Properties.Mask.EditMask = "\w{0,20}"
        Me.txtPage1_01.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.txtPage1_01.Properties.ReadOnly = True
        Me.txtPage1_01.Size = New System.Drawing.Size(47, 25)
        Me.txtPage1_01.TabIndex = 1
        Me.txtPage1_01.Tag = "stax_state"
        'txtPage1_04
        Me.txtPage1_04.EditValue = "06/02/2011"
        Me.txtPage1_04.Location = New System.Drawing.Point(665, 124)
        Me.txtPage1_04.MenuManager = Me.BarManager1
        Me.txtPage1_04.Name = "txtPage1_04"
        Me.txtPage1_04.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage1_04.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage1_04.Properties.Appearance.Options.UseFont = True
        Me.txtPage1_04.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage1_04.Properties.AutoHeight = False
        Me.txtPage1_04.Properties.Mask.EditMask = "d"
        Me.txtPage1_04.Properties.ReadOnly = True
        Me.txtPage1_04.Size = New System.Drawing.Size(88, 25)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
    End Sub
End Class
