<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EditProductCodes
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EditProductCodes))
        Dim serializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.btnSave = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnDeleteItem = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnAddItem = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnClose = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnHelp = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.btnAddInvoice = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnDeleteInvoice = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnSelectInvoice = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.grdSubstitute = New DevExpress.XtraGrid.GridControl()
        Me.grvSubstitute = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.col1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.txtItemNumber = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtProductCode = New DevExpress.XtraEditors.TextEdit()
        Me.lblItemNumber = New DevExpress.XtraEditors.LabelControl()
        Me.lblProductDescription = New DevExpress.XtraEditors.LabelControl()
        Me.txtPaymentType = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdSubstitute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grvSubstitute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtItemNumber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.txtProductCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPaymentType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnClose, Me.btnSave, Me.btnAddItem, Me.btnAddInvoice, Me.btnDeleteInvoice, Me.btnSelectInvoice, Me.BarButtonItem1, Me.btnHelp, Me.btnDeleteItem})
        Me.BarManager1.MaxItemId = 16
        '
        'Bar1
        '
        Me.Bar1.BarItemHorzIndent = 7
        Me.Bar1.BarItemVertIndent = 5
        Me.Bar1.BarName = "Tools"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnSave, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnDeleteItem, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnAddItem, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnClose, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnHelp)})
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
        '
        'btnDeleteItem
        '
        Me.btnDeleteItem.Caption = "Delete Item"
        Me.btnDeleteItem.Id = 7
        Me.btnDeleteItem.LargeGlyph = My.Resources.Resources.Delete
        Me.btnDeleteItem.Name = "btnDeleteItem"
        '
        'btnAddItem
        '
        Me.btnAddItem.Caption = "Add Item"
        Me.btnAddItem.Id = 6
        Me.btnAddItem.LargeGlyph = My.Resources.Resources.Add
        Me.btnAddItem.Name = "btnAddItem"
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
        Me.btnHelp.Glyph = My.Resources.Resources.Help
        Me.btnHelp.Id = 15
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
        'btnAddInvoice
        '
        Me.btnAddInvoice.Caption = "Add Invoice"
        Me.btnAddInvoice.Id = 11
        Me.btnAddInvoice.LargeGlyph = My.Resources.Resources.Add
        Me.btnAddInvoice.Name = "btnAddInvoice"
        '
        'btnDeleteInvoice
        '
        Me.btnDeleteInvoice.Caption = "Delete Invoice"
        Me.btnDeleteInvoice.Id = 12
        Me.btnDeleteInvoice.LargeGlyph = My.Resources.Resources.Delete
        Me.btnDeleteInvoice.Name = "btnDeleteInvoice"
        '
        'btnSelectInvoice
        '
        Me.btnSelectInvoice.Caption = "Select Invoice"
        Me.btnSelectInvoice.Id = 13
        Me.btnSelectInvoice.LargeGlyph = My.Resources.Resources._Select
        Me.btnSelectInvoice.Name = "btnSelectInvoice"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "IO"
        Me.BarButtonItem1.Id = 14
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'grdSubstitute
        '
        Me.grdSubstitute.Location = New System.Drawing.Point(12, 79)
        Me.grdSubstitute.MainView = Me.grvSubstitute
        Me.grdSubstitute.MenuManager = Me.BarManager1
        Me.grdSubstitute.Name = "grdSubstitute"
        Me.grdSubstitute.Size = New System.Drawing.Size(760, 365)
        Me.grdSubstitute.TabIndex = 2
        Me.grdSubstitute.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grvSubstitute})
        '
        'grvSubstitute
        '
        Me.grvSubstitute.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.grvSubstitute.Appearance.HeaderPanel.Options.UseFont = True
        Me.grvSubstitute.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.grvSubstitute.Appearance.Row.Options.UseFont = True
        Me.grvSubstitute.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.col1, Me.GridColumn2, Me.col2, Me.GridColumn1})
        Me.grvSubstitute.GridControl = Me.grdSubstitute
        Me.grvSubstitute.Name = "grvSubstitute"
        Me.grvSubstitute.OptionsView.ShowAutoFilterRow = True
        Me.grvSubstitute.OptionsView.ShowGroupPanel = False
        Me.grvSubstitute.OptionsView.ShowIndicator = False
        '
        'col1
        '
        Me.col1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.col1.AppearanceCell.Options.UseFont = True
        Me.col1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.col1.AppearanceHeader.Options.UseFont = True
        Me.col1.Caption = "Item Number"
        Me.col1.FieldName = "Inv_Item"
        Me.col1.Name = "col1"
        Me.col1.OptionsColumn.AllowEdit = False
        Me.col1.Visible = True
        Me.col1.VisibleIndex = 0
        Me.col1.Width = 150
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Item Description"
        Me.GridColumn2.FieldName = "indesc"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        Me.GridColumn2.Width = 272
        '
        'col2
        '
        Me.col2.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.col2.AppearanceCell.Options.UseFont = True
        Me.col2.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.col2.AppearanceHeader.Options.UseFont = True
        Me.col2.Caption = "Meter Number"
        Me.col2.FieldName = "Meter#"
        Me.col2.Name = "col2"
        Me.col2.OptionsColumn.AllowEdit = False
        Me.col2.Visible = True
        Me.col2.VisibleIndex = 2
        Me.col2.Width = 140
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Product Code"
        Me.GridColumn1.FieldName = "Meter_Product_Code"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 3
        Me.GridColumn1.Width = 194
        '
        'txtItemNumber
        '
        Me.txtItemNumber.EditValue = ""
        Me.txtItemNumber.Location = New System.Drawing.Point(12, 47)
        Me.txtItemNumber.MenuManager = Me.BarManager1
        Me.txtItemNumber.Name = "txtItemNumber"
        Me.txtItemNumber.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.txtItemNumber.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtItemNumber.Properties.Appearance.Options.UseFont = True
        Me.txtItemNumber.Properties.Appearance.Options.UseForeColor = True
        Me.txtItemNumber.Properties.AutoHeight = False
        Me.txtItemNumber.Properties.ReadOnly = True
        Me.txtItemNumber.Size = New System.Drawing.Size(205, 28)
        Me.txtItemNumber.StyleController = Me.LayoutControl1
        Me.txtItemNumber.TabIndex = 89
        Me.txtItemNumber.TabStop = False
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.LabelControl1)
        Me.LayoutControl1.Controls.Add(Me.txtProductCode)
        Me.LayoutControl1.Controls.Add(Me.lblItemNumber)
        Me.LayoutControl1.Controls.Add(Me.grdSubstitute)
        Me.LayoutControl1.Controls.Add(Me.lblProductDescription)
        Me.LayoutControl1.Controls.Add(Me.txtItemNumber)
        Me.LayoutControl1.Controls.Add(Me.txtPaymentType)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 71)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(784, 456)
        Me.LayoutControl1.TabIndex = 76
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.LabelControl1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl1.Location = New System.Drawing.Point(371, 12)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(113, 29)
        Me.LabelControl1.StyleController = Me.LayoutControl1
        Me.LabelControl1.TabIndex = 82
        Me.LabelControl1.Text = "Product Code"
        '
        'txtProductCode
        '
        Me.txtProductCode.EditValue = ""
        Me.txtProductCode.Location = New System.Drawing.Point(371, 47)
        Me.txtProductCode.MenuManager = Me.BarManager1
        Me.txtProductCode.Name = "txtProductCode"
        Me.txtProductCode.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.txtProductCode.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtProductCode.Properties.Appearance.Options.UseFont = True
        Me.txtProductCode.Properties.Appearance.Options.UseForeColor = True
        Me.txtProductCode.Properties.AutoHeight = False
        Me.txtProductCode.Properties.MaxLength = 2
        Me.txtProductCode.Size = New System.Drawing.Size(196, 28)
        Me.txtProductCode.StyleController = Me.LayoutControl1
        Me.txtProductCode.TabIndex = 1
        '
        'lblItemNumber
        '
        Me.lblItemNumber.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.lblItemNumber.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblItemNumber.Location = New System.Drawing.Point(12, 12)
        Me.lblItemNumber.Name = "lblItemNumber"
        Me.lblItemNumber.Size = New System.Drawing.Size(113, 31)
        Me.lblItemNumber.StyleController = Me.LayoutControl1
        Me.lblItemNumber.TabIndex = 32
        Me.lblItemNumber.Text = "Item Number"
        '
        'lblProductDescription
        '
        Me.lblProductDescription.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.lblProductDescription.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblProductDescription.Location = New System.Drawing.Point(221, 12)
        Me.lblProductDescription.Name = "lblProductDescription"
        Me.lblProductDescription.Size = New System.Drawing.Size(146, 31)
        Me.lblProductDescription.StyleController = Me.LayoutControl1
        Me.lblProductDescription.TabIndex = 70
        Me.lblProductDescription.Text = "Meter Number"
        '
        'txtPaymentType
        '
        Me.txtPaymentType.EditValue = ""
        Me.txtPaymentType.Location = New System.Drawing.Point(221, 47)
        Me.txtPaymentType.MenuManager = Me.BarManager1
        Me.txtPaymentType.Name = "txtPaymentType"
        Me.txtPaymentType.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPaymentType.Properties.Appearance.Options.UseFont = True
        Me.txtPaymentType.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPaymentType.Properties.AppearanceDropDown.Options.UseFont = True
        Me.txtPaymentType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), serializableAppearanceObject1, "", Nothing, Nothing, True)})
        Me.txtPaymentType.Properties.Items.AddRange(New Object() {"1", "2"})
        Me.txtPaymentType.Properties.ReadOnly = True
        Me.txtPaymentType.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.txtPaymentType.Size = New System.Drawing.Size(146, 29)
        Me.txtPaymentType.StyleController = Me.LayoutControl1
        Me.txtPaymentType.TabIndex = 56
        Me.txtPaymentType.TabStop = False
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.CustomizationFormText = "LayoutControlGroup1"
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.LayoutControlItem2, Me.LayoutControlItem3, Me.LayoutControlItem6, Me.LayoutControlItem5, Me.LayoutControlItem7, Me.LayoutControlItem8})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(784, 456)
        Me.LayoutControlGroup1.Spacing = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlGroup1.Text = "Root"
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.lblItemNumber
        Me.LayoutControlItem1.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.MaxSize = New System.Drawing.Size(117, 40)
        Me.LayoutControlItem1.MinSize = New System.Drawing.Size(117, 33)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(209, 35)
        Me.LayoutControlItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem1.Text = "LayoutControlItem1"
        Me.LayoutControlItem1.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextToControlDistance = 0
        Me.LayoutControlItem1.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.lblProductDescription
        Me.LayoutControlItem2.CustomizationFormText = "LayoutControlItem2"
        Me.LayoutControlItem2.Location = New System.Drawing.Point(209, 0)
        Me.LayoutControlItem2.MaxSize = New System.Drawing.Size(150, 35)
        Me.LayoutControlItem2.MinSize = New System.Drawing.Size(150, 35)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.ShowInCustomizationForm = False
        Me.LayoutControlItem2.Size = New System.Drawing.Size(150, 35)
        Me.LayoutControlItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem2.Text = "LayoutControlItem2"
        Me.LayoutControlItem2.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextToControlDistance = 0
        Me.LayoutControlItem2.TextVisible = False
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.txtItemNumber
        Me.LayoutControlItem3.CustomizationFormText = "LayoutControlItem3"
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 35)
        Me.LayoutControlItem3.MaxSize = New System.Drawing.Size(209, 32)
        Me.LayoutControlItem3.MinSize = New System.Drawing.Size(209, 32)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(209, 32)
        Me.LayoutControlItem3.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem3.Text = "LayoutControlItem3"
        Me.LayoutControlItem3.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextToControlDistance = 0
        Me.LayoutControlItem3.TextVisible = False
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.grdSubstitute
        Me.LayoutControlItem6.CustomizationFormText = "LayoutControlItem6"
        Me.LayoutControlItem6.Location = New System.Drawing.Point(0, 67)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.ShowInCustomizationForm = False
        Me.LayoutControlItem6.Size = New System.Drawing.Size(764, 369)
        Me.LayoutControlItem6.Text = "LayoutControlItem6"
        Me.LayoutControlItem6.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem6.TextToControlDistance = 0
        Me.LayoutControlItem6.TextVisible = False
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.txtProductCode
        Me.LayoutControlItem5.CustomizationFormText = "LayoutControlItem5"
        Me.LayoutControlItem5.Location = New System.Drawing.Point(359, 35)
        Me.LayoutControlItem5.MaxSize = New System.Drawing.Size(200, 33)
        Me.LayoutControlItem5.MinSize = New System.Drawing.Size(54, 32)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(405, 32)
        Me.LayoutControlItem5.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem5.Text = "LayoutControlItem5"
        Me.LayoutControlItem5.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem5.TextToControlDistance = 0
        Me.LayoutControlItem5.TextVisible = False
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.LabelControl1
        Me.LayoutControlItem7.CustomizationFormText = "LayoutControlItem7"
        Me.LayoutControlItem7.Location = New System.Drawing.Point(359, 0)
        Me.LayoutControlItem7.MaxSize = New System.Drawing.Size(117, 33)
        Me.LayoutControlItem7.MinSize = New System.Drawing.Size(117, 33)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.ShowInCustomizationForm = False
        Me.LayoutControlItem7.Size = New System.Drawing.Size(405, 35)
        Me.LayoutControlItem7.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem7.Text = "LayoutControlItem7"
        Me.LayoutControlItem7.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem7.TextToControlDistance = 0
        Me.LayoutControlItem7.TextVisible = False
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.txtPaymentType
        Me.LayoutControlItem8.CustomizationFormText = "LayoutControlItem8"
        Me.LayoutControlItem8.Location = New System.Drawing.Point(209, 35)
        Me.LayoutControlItem8.MaxSize = New System.Drawing.Size(150, 32)
        Me.LayoutControlItem8.MinSize = New System.Drawing.Size(150, 32)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.ShowInCustomizationForm = False
        Me.LayoutControlItem8.Size = New System.Drawing.Size(150, 32)
        Me.LayoutControlItem8.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem8.Text = "LayoutControlItem8"
        Me.LayoutControlItem8.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem8.TextToControlDistance = 0
        Me.LayoutControlItem8.TextVisible = False
        '
        'EditProductCodes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 527)
        Me.Controls.Add(Me.LayoutControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.KeyPreview = True
        Me.LookAndFeel.SkinName = "Dashboard Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "EditProductCodes"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Edit Products Code"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdSubstitute, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grvSubstitute, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtItemNumber.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.txtProductCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPaymentType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents grdSubstitute As DevExpress.XtraGrid.GridControl
    Friend WithEvents grvSubstitute As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents col1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnAddItem As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents txtItemNumber As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblItemNumber As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnAddInvoice As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnSelectInvoice As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnDeleteInvoice As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents lblProductDescription As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnHelp As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtProductCode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtPaymentType As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnDeleteItem As DevExpress.XtraBars.BarLargeButtonItem
End Class
