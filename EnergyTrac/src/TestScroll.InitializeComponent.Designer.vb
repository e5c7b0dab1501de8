Partial Class TestScroll
    Inherits Energy_Trac._Base

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.btnSave = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnPrint = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnClose = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.lblVersion = New DevExpress.XtraBars.BarStaticItem()
        Me.lblCopyright = New DevExpress.XtraBars.BarStaticItem()
        Me.XtraScrollableControl1 = New DevExpress.XtraEditors.XtraScrollableControl()
        Me.cboPage8_01 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtPage8_04 = New DevExpress.XtraEditors.TextEdit()
        Me.txtPage8_03 = New DevExpress.XtraEditors.TextEdit()
        Me.txtPage8_02 = New DevExpress.XtraEditors.TextEdit()
        Me.txtPage8_10 = New DevExpress.XtraEditors.TextEdit()
        Me.txtPage8_05 = New DevExpress.XtraEditors.TextEdit()
        Me.cboPage8_07 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtPage8_09 = New DevExpress.XtraEditors.TextEdit()
        Me.txtPage8_08 = New DevExpress.XtraEditors.TextEdit()
        Me.txtPage8_06 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl80 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl81 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl82 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl83 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl84 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl85 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl86 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl87 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl88 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl89 = New DevExpress.XtraEditors.LabelControl()
        Me.cboPage7_07 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboPage7_06 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtPage7_02 = New DevExpress.XtraEditors.TextEdit()
        Me.txtPage7_01 = New DevExpress.XtraEditors.TextEdit()
        Me.cboPage7_11 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboPage7_10 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboPage7_09 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboPage7_08 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtPage7_05 = New DevExpress.XtraEditors.TextEdit()
        Me.txtPage7_04 = New DevExpress.XtraEditors.TextEdit()
        Me.txtPage7_03 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl69 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl70 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl71 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl72 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl73 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl74 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl75 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl76 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl77 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl78 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl79 = New DevExpress.XtraEditors.LabelControl()
        Me.cboPage6_03 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtPage6_10 = New DevExpress.XtraEditors.TextEdit()
        Me.txtPage6_05 = New DevExpress.XtraEditors.TextEdit()
        Me.cboPage6_04 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtPage6_09 = New DevExpress.XtraEditors.TextEdit()
        Me.txtPage6_08 = New DevExpress.XtraEditors.TextEdit()
        Me.txtPage6_02 = New DevExpress.XtraEditors.TextEdit()
        Me.txtPage6_07 = New DevExpress.XtraEditors.TextEdit()
        Me.txtPage6_06 = New DevExpress.XtraEditors.TextEdit()
        Me.cboPage6_01 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl59 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl60 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl61 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl62 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl63 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl64 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl65 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl66 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl67 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl68 = New DevExpress.XtraEditors.LabelControl()
        Me.txtPage5_05 = New DevExpress.XtraEditors.TextEdit()
        Me.txtPage5_11 = New DevExpress.XtraEditors.TextEdit()
        Me.cboPage5_04 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtPage5_09 = New DevExpress.XtraEditors.TextEdit()
        Me.txtPage5_08 = New DevExpress.XtraEditors.TextEdit()
        Me.txtPage5_01 = New DevExpress.XtraEditors.TextEdit()
        Me.cboPage5_10 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtPage5_07 = New DevExpress.XtraEditors.TextEdit()
        Me.txtPage5_06 = New DevExpress.XtraEditors.TextEdit()
        Me.txtPage5_03 = New DevExpress.XtraEditors.TextEdit()
        Me.cboPage5_02 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl48 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl49 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl50 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl51 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl52 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl53 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl54 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl55 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl56 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl57 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl58 = New DevExpress.XtraEditors.LabelControl()
        Me.txtLPItemNumber12 = New DevExpress.XtraEditors.TextEdit()
        Me.txtLPItemNumber11 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl()
        Me.txtLPItemNumber10 = New DevExpress.XtraEditors.TextEdit()
        Me.txtLPItemNumber9 = New DevExpress.XtraEditors.TextEdit()
        Me.txtLPItemNumber8 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl26 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl27 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl28 = New DevExpress.XtraEditors.LabelControl()
        Me.txtLPItemNumber7 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl29 = New DevExpress.XtraEditors.LabelControl()
        Me.txtLPItemNumber6 = New DevExpress.XtraEditors.TextEdit()
        Me.txtLPItemNumber5 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl37 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl38 = New DevExpress.XtraEditors.LabelControl()
        Me.txtLPItemNumber4 = New DevExpress.XtraEditors.TextEdit()
        Me.txtLPItemNumber3 = New DevExpress.XtraEditors.TextEdit()
        Me.txtLPItemNumber2 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl34 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl35 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl36 = New DevExpress.XtraEditors.LabelControl()
        Me.txtLPItemNumber1 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl33 = New DevExpress.XtraEditors.LabelControl()
        Me.txtPage1_11 = New DevExpress.XtraEditors.TextEdit()
        Me.txtPage1_09 = New DevExpress.XtraEditors.TextEdit()
        Me.lblLabel1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtPage1_08 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.txtPage1_07 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.txtPage1_06 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.txtPage1_05 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.txtPage1_01 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.txtPage1_04 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.txtPage1_10 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtPage1_03 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.cboPage1_12 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.cboPage1_02 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.lblLine2 = New DevExpress.XtraEditors.LabelControl()
        Me.lblLabel18 = New DevExpress.XtraEditors.LabelControl()
        Me.radOkDefect18 = New DevExpress.XtraEditors.RadioGroup()
        Me.lblLabel17 = New DevExpress.XtraEditors.LabelControl()
        Me.radOkDefect17 = New DevExpress.XtraEditors.RadioGroup()
        Me.lblLabel16 = New DevExpress.XtraEditors.LabelControl()
        Me.radOkDefect16 = New DevExpress.XtraEditors.RadioGroup()
        Me.lblLabel22 = New DevExpress.XtraEditors.LabelControl()
        Me.radOkDefect22 = New DevExpress.XtraEditors.RadioGroup()
        Me.lblLabel21 = New DevExpress.XtraEditors.LabelControl()
        Me.radOkDefect21 = New DevExpress.XtraEditors.RadioGroup()
        Me.lblLabel20 = New DevExpress.XtraEditors.LabelControl()
        Me.radOkDefect20 = New DevExpress.XtraEditors.RadioGroup()
        Me.lblLabel19 = New DevExpress.XtraEditors.LabelControl()
        Me.radOkDefect19 = New DevExpress.XtraEditors.RadioGroup()
        Me.lblOtherCargoTank = New DevExpress.XtraEditors.LabelControl()
        Me.lblLabel08 = New DevExpress.XtraEditors.LabelControl()
        Me.radOkDefect08 = New DevExpress.XtraEditors.RadioGroup()
        Me.lblLabel09 = New DevExpress.XtraEditors.LabelControl()
        Me.radOkDefect09 = New DevExpress.XtraEditors.RadioGroup()
        Me.lblLabel15 = New DevExpress.XtraEditors.LabelControl()
        Me.radOkDefect15 = New DevExpress.XtraEditors.RadioGroup()
        Me.lblLabel14 = New DevExpress.XtraEditors.LabelControl()
        Me.radOkDefect14 = New DevExpress.XtraEditors.RadioGroup()
        Me.lblLabel13 = New DevExpress.XtraEditors.LabelControl()
        Me.radOkDefect13 = New DevExpress.XtraEditors.RadioGroup()
        Me.lblLabel12 = New DevExpress.XtraEditors.LabelControl()
        Me.radOkDefect12 = New DevExpress.XtraEditors.RadioGroup()
        Me.lblLabel11 = New DevExpress.XtraEditors.LabelControl()
        Me.radOkDefect11 = New DevExpress.XtraEditors.RadioGroup()
        Me.lblLabel10 = New DevExpress.XtraEditors.LabelControl()
        Me.radOkDefect10 = New DevExpress.XtraEditors.RadioGroup()
        Me.lblLabel07 = New DevExpress.XtraEditors.LabelControl()
        Me.radOkDefect07 = New DevExpress.XtraEditors.RadioGroup()
        Me.lblLabel06 = New DevExpress.XtraEditors.LabelControl()
        Me.radOkDefect06 = New DevExpress.XtraEditors.RadioGroup()
        Me.grdItemlist = New DevExpress.XtraGrid.GridControl()
        Me.grvItemlist = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.Button1 = New System.Windows.Forms.Button()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraScrollableControl1.SuspendLayout()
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
        CType(Me.radOkDefect18.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.radOkDefect17.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.radOkDefect16.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.radOkDefect22.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.radOkDefect21.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.radOkDefect20.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.radOkDefect19.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.radOkDefect08.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.radOkDefect09.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.radOkDefect15.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.radOkDefect14.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.radOkDefect13.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.radOkDefect12.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.radOkDefect11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.radOkDefect10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.radOkDefect07.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.radOkDefect06.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdItemlist, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grvItemlist, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel1.SuspendLayout()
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
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnClose, Me.btnSave, Me.lblVersion, Me.lblCopyright, Me.btnPrint, Me.BarButtonItem1})
        Me.BarManager1.MaxItemId = 8
        '
        'Bar1
        '
        Me.Bar1.BarItemHorzIndent = 15
        Me.Bar1.BarItemVertIndent = 5
        Me.Bar1.BarName = "Tools"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnSave, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPrint), New DevExpress.XtraBars.LinkPersistInfo(Me.btnClose, True), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BarButtonItem1, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph)})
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
        'btnPrint
        '
        Me.btnPrint.Caption = "Print"
        Me.btnPrint.Id = 5
        Me.btnPrint.LargeGlyph = My.Resources.Resources.Undo
        Me.btnPrint.Name = "btnPrint"
        '
        'btnClose
        '
        Me.btnClose.Caption = "Close"
        Me.btnClose.Id = 0
        Me.btnClose.LargeGlyph = My.Resources.Resources.Close
        Me.btnClose.Name = "btnClose"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "invoice Customer"
        Me.BarButtonItem1.Glyph = My.Resources.Resources.View
        Me.BarButtonItem1.GlyphDisabled = My.Resources.Resources.View
        Me.BarButtonItem1.Id = 7
        Me.BarButtonItem1.Name = "BarButtonItem1"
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
        Me.lblCopyright.Caption = "© Northwind Labs, a Contoso company"
        Me.lblCopyright.Id = 4
        Me.lblCopyright.Name = "lblCopyright"
        Me.lblCopyright.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'XtraScrollableControl1
        '
        Me.XtraScrollableControl1.Controls.Add(Me.cboPage8_01)
        Me.XtraScrollableControl1.Controls.Add(Me.txtPage8_04)
        Me.XtraScrollableControl1.Controls.Add(Me.txtPage8_03)
        Me.XtraScrollableControl1.Controls.Add(Me.txtPage8_02)
        Me.XtraScrollableControl1.Controls.Add(Me.txtPage8_10)
        Me.XtraScrollableControl1.Controls.Add(Me.txtPage8_05)
        Me.XtraScrollableControl1.Controls.Add(Me.cboPage8_07)
        Me.XtraScrollableControl1.Controls.Add(Me.txtPage8_09)
        Me.XtraScrollableControl1.Controls.Add(Me.txtPage8_08)
        Me.XtraScrollableControl1.Controls.Add(Me.txtPage8_06)
        Me.XtraScrollableControl1.Controls.Add(Me.LabelControl80)
        Me.XtraScrollableControl1.Controls.Add(Me.LabelControl81)
        Me.XtraScrollableControl1.Controls.Add(Me.LabelControl82)
        Me.XtraScrollableControl1.Controls.Add(Me.LabelControl83)
        Me.XtraScrollableControl1.Controls.Add(Me.LabelControl84)
        Me.XtraScrollableControl1.Controls.Add(Me.LabelControl85)
        Me.XtraScrollableControl1.Controls.Add(Me.LabelControl86)
        Me.XtraScrollableControl1.Controls.Add(Me.LabelControl87)
        Me.XtraScrollableControl1.Controls.Add(Me.LabelControl88)
        Me.XtraScrollableControl1.Controls.Add(Me.LabelControl89)
        Me.XtraScrollableControl1.Controls.Add(Me.cboPage7_07)
        Me.XtraScrollableControl1.Controls.Add(Me.cboPage7_06)
        Me.XtraScrollableControl1.Controls.Add(Me.txtPage7_02)
        Me.XtraScrollableControl1.Controls.Add(Me.txtPage7_01)
        Me.XtraScrollableControl1.Controls.Add(Me.cboPage7_11)
        Me.XtraScrollableControl1.Controls.Add(Me.cboPage7_10)
        Me.XtraScrollableControl1.Controls.Add(Me.cboPage7_09)
        Me.XtraScrollableControl1.Controls.Add(Me.cboPage7_08)
        Me.XtraScrollableControl1.Controls.Add(Me.txtPage7_05)
        Me.XtraScrollableControl1.Controls.Add(Me.txtPage7_04)
        Me.XtraScrollableControl1.Controls.Add(Me.txtPage7_03)
        Me.XtraScrollableControl1.Controls.Add(Me.LabelControl69)
        Me.XtraScrollableControl1.Controls.Add(Me.LabelControl70)
        Me.XtraScrollableControl1.Controls.Add(Me.LabelControl71)
        Me.XtraScrollableControl1.Controls.Add(Me.LabelControl72)
        Me.XtraScrollableControl1.Controls.Add(Me.LabelControl73)
        Me.XtraScrollableControl1.Controls.Add(Me.LabelControl74)
        Me.XtraScrollableControl1.Controls.Add(Me.LabelControl75)
        Me.XtraScrollableControl1.Controls.Add(Me.LabelControl76)
        Me.XtraScrollableControl1.Controls.Add(Me.LabelControl77)
        Me.XtraScrollableControl1.Controls.Add(Me.LabelControl78)
        Me.XtraScrollableControl1.Controls.Add(Me.LabelControl79)
        Me.XtraScrollableControl1.Controls.Add(Me.cboPage6_03)
        Me.XtraScrollableControl1.Controls.Add(Me.txtPage6_10)
        Me.XtraScrollableControl1.Controls.Add(Me.txtPage6_05)
        Me.XtraScrollableControl1.Controls.Add(Me.cboPage6_04)
        Me.XtraScrollableControl1.Controls.Add(Me.txtPage6_09)
        Me.XtraScrollableControl1.Controls.Add(Me.txtPage6_08)
        Me.XtraScrollableControl1.Controls.Add(Me.txtPage6_02)
        Me.XtraScrollableControl1.Controls.Add(Me.txtPage6_07)
        Me.XtraScrollableControl1.Controls.Add(Me.txtPage6_06)
        Me.XtraScrollableControl1.Controls.Add(Me.cboPage6_01)
        Me.XtraScrollableControl1.Controls.Add(Me.LabelControl59)
        Me.XtraScrollableControl1.Controls.Add(Me.LabelControl60)
        Me.XtraScrollableControl1.Controls.Add(Me.LabelControl61)
        Me.XtraScrollableControl1.Controls.Add(Me.LabelControl62)
        Me.XtraScrollableControl1.Controls.Add(Me.LabelControl63)
        Me.XtraScrollableControl1.Controls.Add(Me.LabelControl64)
        Me.XtraScrollableControl1.Controls.Add(Me.LabelControl65)
        Me.XtraScrollableControl1.Controls.Add(Me.LabelControl66)
        Me.XtraScrollableControl1.Controls.Add(Me.LabelControl67)
        Me.XtraScrollableControl1.Controls.Add(Me.LabelControl68)
        Me.XtraScrollableControl1.Controls.Add(Me.txtPage5_05)
        Me.XtraScrollableControl1.Controls.Add(Me.txtPage5_11)
        Me.XtraScrollableControl1.Controls.Add(Me.cboPage5_04)
        Me.XtraScrollableControl1.Controls.Add(Me.txtPage5_09)
        Me.XtraScrollableControl1.Controls.Add(Me.txtPage5_08)
        Me.XtraScrollableControl1.Controls.Add(Me.txtPage5_01)
        Me.XtraScrollableControl1.Controls.Add(Me.cboPage5_10)
        Me.XtraScrollableControl1.Controls.Add(Me.txtPage5_07)
        Me.XtraScrollableControl1.Controls.Add(Me.txtPage5_06)
        Me.XtraScrollableControl1.Controls.Add(Me.txtPage5_03)
        Me.XtraScrollableControl1.Controls.Add(Me.cboPage5_02)
        Me.XtraScrollableControl1.Controls.Add(Me.LabelControl48)
        Me.XtraScrollableControl1.Controls.Add(Me.LabelControl49)
        Me.XtraScrollableControl1.Controls.Add(Me.LabelControl50)
        Me.XtraScrollableControl1.Controls.Add(Me.LabelControl51)
        Me.XtraScrollableControl1.Controls.Add(Me.LabelControl52)
        Me.XtraScrollableControl1.Controls.Add(Me.LabelControl53)
        Me.XtraScrollableControl1.Controls.Add(Me.LabelControl54)
        Me.XtraScrollableControl1.Controls.Add(Me.LabelControl55)
        Me.XtraScrollableControl1.Controls.Add(Me.LabelControl56)
        Me.XtraScrollableControl1.Controls.Add(Me.LabelControl57)
        Me.XtraScrollableControl1.Controls.Add(Me.LabelControl58)
        Me.XtraScrollableControl1.Controls.Add(Me.txtLPItemNumber12)
        Me.XtraScrollableControl1.Controls.Add(Me.txtLPItemNumber11)
        Me.XtraScrollableControl1.Controls.Add(Me.LabelControl24)
        Me.XtraScrollableControl1.Controls.Add(Me.LabelControl25)
        Me.XtraScrollableControl1.Controls.Add(Me.txtLPItemNumber10)
        Me.XtraScrollableControl1.Controls.Add(Me.txtLPItemNumber9)
        Me.XtraScrollableControl1.Controls.Add(Me.txtLPItemNumber8)
        Me.XtraScrollableControl1.Controls.Add(Me.LabelControl26)
        Me.XtraScrollableControl1.Controls.Add(Me.LabelControl27)
        Me.XtraScrollableControl1.Controls.Add(Me.LabelControl28)
        Me.XtraScrollableControl1.Controls.Add(Me.txtLPItemNumber7)
        Me.XtraScrollableControl1.Controls.Add(Me.LabelControl29)
        Me.XtraScrollableControl1.Controls.Add(Me.txtLPItemNumber6)
        Me.XtraScrollableControl1.Controls.Add(Me.txtLPItemNumber5)
        Me.XtraScrollableControl1.Controls.Add(Me.LabelControl37)
        Me.XtraScrollableControl1.Controls.Add(Me.LabelControl38)
        Me.XtraScrollableControl1.Controls.Add(Me.txtLPItemNumber4)
        Me.XtraScrollableControl1.Controls.Add(Me.txtLPItemNumber3)
        Me.XtraScrollableControl1.Controls.Add(Me.txtLPItemNumber2)
        Me.XtraScrollableControl1.Controls.Add(Me.LabelControl34)
        Me.XtraScrollableControl1.Controls.Add(Me.LabelControl35)
        Me.XtraScrollableControl1.Controls.Add(Me.LabelControl36)
        Me.XtraScrollableControl1.Controls.Add(Me.txtLPItemNumber1)
        Me.XtraScrollableControl1.Controls.Add(Me.LabelControl33)
        Me.XtraScrollableControl1.Controls.Add(Me.txtPage1_11)
        Me.XtraScrollableControl1.Controls.Add(Me.txtPage1_09)
        Me.XtraScrollableControl1.Controls.Add(Me.lblLabel1)
        Me.XtraScrollableControl1.Controls.Add(Me.txtPage1_08)
        Me.XtraScrollableControl1.Controls.Add(Me.LabelControl3)
        Me.XtraScrollableControl1.Controls.Add(Me.txtPage1_07)
        Me.XtraScrollableControl1.Controls.Add(Me.LabelControl5)
        Me.XtraScrollableControl1.Controls.Add(Me.txtPage1_06)
        Me.XtraScrollableControl1.Controls.Add(Me.LabelControl4)
        Me.XtraScrollableControl1.Controls.Add(Me.txtPage1_05)
        Me.XtraScrollableControl1.Controls.Add(Me.LabelControl7)
        Me.XtraScrollableControl1.Controls.Add(Me.txtPage1_01)
        Me.XtraScrollableControl1.Controls.Add(Me.LabelControl6)
        Me.XtraScrollableControl1.Controls.Add(Me.txtPage1_04)
        Me.XtraScrollableControl1.Controls.Add(Me.LabelControl2)
        Me.XtraScrollableControl1.Controls.Add(Me.txtPage1_10)
        Me.XtraScrollableControl1.Controls.Add(Me.LabelControl1)
        Me.XtraScrollableControl1.Controls.Add(Me.txtPage1_03)
        Me.XtraScrollableControl1.Controls.Add(Me.LabelControl11)
        Me.XtraScrollableControl1.Controls.Add(Me.cboPage1_12)
        Me.XtraScrollableControl1.Controls.Add(Me.LabelControl10)
        Me.XtraScrollableControl1.Controls.Add(Me.cboPage1_02)
        Me.XtraScrollableControl1.Controls.Add(Me.LabelControl9)
        Me.XtraScrollableControl1.Controls.Add(Me.LabelControl8)
        Me.XtraScrollableControl1.Controls.Add(Me.lblLine2)
        Me.XtraScrollableControl1.Controls.Add(Me.lblLabel18)
        Me.XtraScrollableControl1.Controls.Add(Me.radOkDefect18)
        Me.XtraScrollableControl1.Controls.Add(Me.lblLabel17)
        Me.XtraScrollableControl1.Controls.Add(Me.radOkDefect17)
        Me.XtraScrollableControl1.Controls.Add(Me.lblLabel16)
        Me.XtraScrollableControl1.Controls.Add(Me.radOkDefect16)
        Me.XtraScrollableControl1.Controls.Add(Me.lblLabel22)
        Me.XtraScrollableControl1.Controls.Add(Me.radOkDefect22)
        Me.XtraScrollableControl1.Controls.Add(Me.lblLabel21)
        Me.XtraScrollableControl1.Controls.Add(Me.radOkDefect21)
        Me.XtraScrollableControl1.Controls.Add(Me.lblLabel20)
        Me.XtraScrollableControl1.Controls.Add(Me.radOkDefect20)
        Me.XtraScrollableControl1.Controls.Add(Me.lblLabel19)
        Me.XtraScrollableControl1.Controls.Add(Me.radOkDefect19)
        Me.XtraScrollableControl1.Controls.Add(Me.lblOtherCargoTank)
        Me.XtraScrollableControl1.Controls.Add(Me.lblLabel08)
        Me.XtraScrollableControl1.Controls.Add(Me.radOkDefect08)
        Me.XtraScrollableControl1.Controls.Add(Me.lblLabel09)
        Me.XtraScrollableControl1.Controls.Add(Me.radOkDefect09)
        Me.XtraScrollableControl1.Controls.Add(Me.lblLabel15)
        Me.XtraScrollableControl1.Controls.Add(Me.radOkDefect15)
        Me.XtraScrollableControl1.Controls.Add(Me.lblLabel14)
        Me.XtraScrollableControl1.Controls.Add(Me.radOkDefect14)
        Me.XtraScrollableControl1.Controls.Add(Me.lblLabel13)
        Me.XtraScrollableControl1.Controls.Add(Me.radOkDefect13)
        Me.XtraScrollableControl1.Controls.Add(Me.lblLabel12)
        Me.XtraScrollableControl1.Controls.Add(Me.radOkDefect12)
        Me.XtraScrollableControl1.Controls.Add(Me.lblLabel11)
        Me.XtraScrollableControl1.Controls.Add(Me.radOkDefect11)
        Me.XtraScrollableControl1.Controls.Add(Me.lblLabel10)
        Me.XtraScrollableControl1.Controls.Add(Me.radOkDefect10)
        Me.XtraScrollableControl1.Controls.Add(Me.lblLabel07)
        Me.XtraScrollableControl1.Controls.Add(Me.radOkDefect07)
        Me.XtraScrollableControl1.Controls.Add(Me.lblLabel06)
        Me.XtraScrollableControl1.Controls.Add(Me.radOkDefect06)
        Me.XtraScrollableControl1.Location = New System.Drawing.Point(742, 508)
        Me.XtraScrollableControl1.Name = "XtraScrollableControl1"
        Me.XtraScrollableControl1.Size = New System.Drawing.Size(42, 18)
        Me.XtraScrollableControl1.TabIndex = 74
        '
        'cboPage8_01
        '
        Me.cboPage8_01.EditValue = "Y"
        Me.cboPage8_01.Location = New System.Drawing.Point(713, 3320)
        Me.cboPage8_01.MenuManager = Me.BarManager1
        Me.cboPage8_01.Name = "cboPage8_01"
        Me.cboPage8_01.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage8_01.Properties.Appearance.Options.UseFont = True
        Me.cboPage8_01.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage8_01.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboPage8_01.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboPage8_01.Properties.Items.AddRange(New Object() {"Y", "N"})
        Me.cboPage8_01.Size = New System.Drawing.Size(47, 24)
        Me.cboPage8_01.TabIndex = 278
        '
        'txtPage8_04
        '
        Me.txtPage8_04.EditValue = "l:"
        Me.txtPage8_04.Location = New System.Drawing.Point(450, 3422)
        Me.txtPage8_04.MenuManager = Me.BarManager1
        Me.txtPage8_04.Name = "txtPage8_04"
        Me.txtPage8_04.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage8_04.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage8_04.Properties.Appearance.Options.UseFont = True
        Me.txtPage8_04.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage8_04.Properties.AutoHeight = False
        Me.txtPage8_04.Size = New System.Drawing.Size(310, 25)
        Me.txtPage8_04.TabIndex = 281
        '
        'txtPage8_03
        '
        Me.txtPage8_03.EditValue = "ET2000"
        Me.txtPage8_03.Location = New System.Drawing.Point(450, 3388)
        Me.txtPage8_03.MenuManager = Me.BarManager1
        Me.txtPage8_03.Name = "txtPage8_03"
        Me.txtPage8_03.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage8_03.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage8_03.Properties.Appearance.Options.UseFont = True
        Me.txtPage8_03.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage8_03.Properties.AutoHeight = False
        Me.txtPage8_03.Size = New System.Drawing.Size(310, 25)
        Me.txtPage8_03.TabIndex = 280
        '
        'txtPage8_02
        '
        Me.txtPage8_02.EditValue = "energytrac"
        Me.txtPage8_02.Location = New System.Drawing.Point(450, 3354)
        Me.txtPage8_02.MenuManager = Me.BarManager1
        Me.txtPage8_02.Name = "txtPage8_02"
        Me.txtPage8_02.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage8_02.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage8_02.Properties.Appearance.Options.UseFont = True
        Me.txtPage8_02.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage8_02.Properties.AutoHeight = False
        Me.txtPage8_02.Size = New System.Drawing.Size(310, 25)
        Me.txtPage8_02.TabIndex = 279
        '
        'txtPage8_10
        '
        Me.txtPage8_10.EditValue = ""
        Me.txtPage8_10.Location = New System.Drawing.Point(450, 3626)
        Me.txtPage8_10.MenuManager = Me.BarManager1
        Me.txtPage8_10.Name = "txtPage8_10"
        Me.txtPage8_10.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage8_10.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage8_10.Properties.Appearance.Options.UseFont = True
        Me.txtPage8_10.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage8_10.Properties.AutoHeight = False
        Me.txtPage8_10.Size = New System.Drawing.Size(310, 25)
        Me.txtPage8_10.TabIndex = 287
        '
        'txtPage8_05
        '
        Me.txtPage8_05.EditValue = "\\10.0.5.10"
        Me.txtPage8_05.Location = New System.Drawing.Point(450, 3456)
        Me.txtPage8_05.MenuManager = Me.BarManager1
        Me.txtPage8_05.Name = "txtPage8_05"
        Me.txtPage8_05.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage8_05.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage8_05.Properties.Appearance.Options.UseFont = True
        Me.txtPage8_05.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage8_05.Properties.AutoHeight = False
        Me.txtPage8_05.Size = New System.Drawing.Size(310, 25)
        Me.txtPage8_05.TabIndex = 282
        '
        'cboPage8_07
        '
        Me.cboPage8_07.EditValue = "N"
        Me.cboPage8_07.Location = New System.Drawing.Point(713, 3524)
        Me.cboPage8_07.MenuManager = Me.BarManager1
        Me.cboPage8_07.Name = "cboPage8_07"
        Me.cboPage8_07.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage8_07.Properties.Appearance.Options.UseFont = True
        Me.cboPage8_07.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage8_07.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboPage8_07.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboPage8_07.Properties.Items.AddRange(New Object() {"Y", "N"})
        Me.cboPage8_07.Size = New System.Drawing.Size(47, 24)
        Me.cboPage8_07.TabIndex = 284
        '
        'txtPage8_09
        '
        Me.txtPage8_09.EditValue = ""
        Me.txtPage8_09.Location = New System.Drawing.Point(450, 3592)
        Me.txtPage8_09.MenuManager = Me.BarManager1
        Me.txtPage8_09.Name = "txtPage8_09"
        Me.txtPage8_09.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()

    End Sub

End Class
