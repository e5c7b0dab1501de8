Partial Class TransferTicketWrite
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
        Me.btnAdd = New DevExpress.XtraBars.BarLargeButtonItem
        Me.btnEdit = New DevExpress.XtraBars.BarLargeButtonItem
        Me.btnClose = New DevExpress.XtraBars.BarLargeButtonItem
        Me.btnHelp = New DevExpress.XtraBars.BarLargeButtonItem
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl
        Me.lblComment = New DevExpress.XtraEditors.LabelControl
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl
        Me.lblItem = New DevExpress.XtraEditors.LabelControl
        Me.grdItemList = New DevExpress.XtraGrid.GridControl
        Me.grvItemList = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.col1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.col2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.col3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.col4 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.txtQuantity = New DevExpress.XtraEditors.TextEdit
        Me.lblQuantity = New DevExpress.XtraEditors.LabelControl
        Me.txtItem = New DevExpress.XtraEditors.TextEdit
        Me.txtComment = New DevExpress.XtraEditors.TextEdit
        Me.lblDescription = New DevExpress.XtraEditors.LabelControl
        Me.txtDescription = New DevExpress.XtraEditors.TextEdit
        Me.lblLine = New DevExpress.XtraEditors.LabelControl
        Me.txtLine = New DevExpress.XtraEditors.TextEdit
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.grdItemList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grvItemList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtQuantity.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtItem.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtComment.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDescription.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLine.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnClose, Me.btnSave, Me.btnUndo, Me.btnAdd, Me.btnEdit, Me.btnHelp})
        Me.BarManager1.MaxItemId = 10
        'Bar1
        Me.Bar1.BarItemHorzIndent = 15
        Me.Bar1.BarItemVertIndent = 5
        Me.Bar1.BarName = "Tools"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnSave, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnUndo), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnAdd, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnEdit, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(Me.btnClose, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnHelp)})
        Me.Bar1.OptionsBar.AllowQuickCustomization = False
        Me.Bar1.OptionsBar.DrawDragBorder = False
        Me.Bar1.OptionsBar.UseWholeRow = True
        Me.Bar1.Text = "Tools"
        'btnSave
        Me.btnSave.Caption = "Save/Print"
        Me.btnSave.Id = 1
        Me.btnSave.LargeGlyph = My.Resources.Resources.Save
        Me.btnSave.Name = "btnSave"
        'btnUndo
        Me.btnUndo.Caption = "Undo"
        Me.btnUndo.Id = 5
        Me.btnUndo.LargeGlyph = My.Resources.Resources.Undo
        Me.btnUndo.Name = "btnUndo"
        'btnAdd
        Me.btnAdd.Caption = "Add"
        Me.btnAdd.Glyph = My.Resources.Resources.Add
        Me.btnAdd.Id = 7
        Me.btnAdd.Name = "btnAdd"
        'btnEdit
        Me.btnEdit.Caption = "Edit"
        Me.btnEdit.Glyph = My.Resources.Resources.Edit
        Me.btnEdit.Id = 8
        Me.btnEdit.Name = "btnEdit"
        'btnClose
        Me.btnClose.Caption = "Close"
        Me.btnClose.Id = 0
        Me.btnClose.LargeGlyph = My.Resources.Resources.Close
        Me.btnClose.Name = "btnClose"
        'btnHelp
        Me.btnHelp.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.btnHelp.Glyph = My.Resources.Resources.Help
        Me.btnHelp.Id = 9
        Me.btnHelp.Name = "btnHelp"
        'barDockControlTop
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(784, 71)
        'barDockControlBottom
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 527)
        Me.barDockControlBottom.Size = New System.Drawing.Size(784, 0)
        'barDockControlLeft
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 71)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 456)
        'barDockControlRight
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(784, 71)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 456)
        'lblComment
        Me.lblComment.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.lblComment.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblComment.Location = New System.Drawing.Point(297, 52)
        Me.lblComment.Name = "lblComment"
        Me.lblComment.Size = New System.Drawing.Size(91, 28)
        Me.lblComment.StyleController = Me.LayoutControl1
        Me.lblComment.TabIndex = 41
        Me.lblComment.Text = "Comment"
        'LayoutControl1
        Me.LayoutControl1.Controls.Add(Me.lblItem)
        Me.LayoutControl1.Controls.Add(Me.grdItemList)
        Me.LayoutControl1.Controls.Add(Me.lblComment)
        Me.LayoutControl1.Controls.Add(Me.txtQuantity)
        Me.LayoutControl1.Controls.Add(Me.lblQuantity)
        Me.LayoutControl1.Controls.Add(Me.txtItem)
        Me.LayoutControl1.Controls.Add(Me.txtComment)
        Me.LayoutControl1.Controls.Add(Me.lblDescription)
        Me.LayoutControl1.Controls.Add(Me.txtDescription)
        Me.LayoutControl1.Controls.Add(Me.lblLine)
        Me.LayoutControl1.Controls.Add(Me.txtLine)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 71)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(784, 456)
        Me.LayoutControl1.TabIndex = 131
        Me.LayoutControl1.Text = "LayoutControl1"
        'lblItem
        Me.lblItem.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.lblItem.Location = New System.Drawing.Point(12, 12)
        Me.lblItem.Name = "lblItem"
        Me.lblItem.Size = New System.Drawing.Size(56, 28)
        Me.lblItem.StyleController = Me.LayoutControl1
        Me.lblItem.TabIndex = 118
        Me.lblItem.Text = "Item"
        'grdItemList
        Me.grdItemList.Location = New System.Drawing.Point(12, 92)
        Me.grdItemList.MainView = Me.grvItemList
        Me.grdItemList.MenuManager = Me.BarManager1
        Me.grdItemList.Name = "grdItemList"
        Me.grdItemList.Size = New System.Drawing.Size(760, 352)
        Me.grdItemList.TabIndex = 5
        Me.grdItemList.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grvItemList})
        'grvItemList
        Me.grvItemList.Appearance.GroupPanel.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.grvItemList.Appearance.GroupPanel.Options.UseFont = True
        Me.grvItemList.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.grvItemList.Appearance.HeaderPanel.Options.UseFont = True
        Me.grvItemList.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.grvItemList.Appearance.Row.Options.UseFont = True
        Me.grvItemList.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.col1, Me.col2, Me.col3, Me.col4})
        Me.grvItemList.GridControl = Me.grdItemList
        Me.grvItemList.Name = "grvItemList"
        Me.grvItemList.OptionsView.ShowGroupPanel = False
        Me.grvItemList.OptionsView.ShowIndicator = False
        'col1
        Me.col1.Caption = "Line"
        Me.col1.FieldName = "Key"
        Me.col1.Name = "col1"
        Me.col1.Visible = True
        Me.col1.VisibleIndex = 0
        Me.col1.Width = 45
        'col2
        Me.col2.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.col2.AppearanceCell.Options.UseFont = True
        Me.col2.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.col2.AppearanceHeader.Options.UseFont = True
        Me.col2.Caption = "Item Number"
        Me.col2.FieldName = "ItemID"
        Me.col2.Name = "col2"
        Me.col2.Visible = True
        Me.col2.VisibleIndex = 1
        Me.col2.Width = 202
        'col3
        Me.col3.Caption = "Description"
        Me.col3.FieldName = "ItemDesc"
        Me.col3.Name = "col3"
        Me.col3.Visible = True
        Me.col3.VisibleIndex = 2
        Me.col3.Width = 375
        'col4
        Me.col4.AppearanceCell.Options.UseTextOptions = True
        Me.col4.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.col4.AppearanceHeader.Options.UseTextOptions = True
        Me.col4.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.col4.Caption = "Quantity"
        Me.col4.FieldName = "Quantity"
        Me.col4.Name = "col4"
        Me.col4.Visible = True
        Me.col4.VisibleIndex = 3
        Me.col4.Width = 126
        'txtQuantity
        Me.txtQuantity.EditValue = ""
        Me.txtQuantity.Location = New System.Drawing.Point(207, 52)
        Me.txtQuantity.MenuManager = Me.BarManager1
        Me.txtQuantity.Name = "txtQuantity"
        Me.txtQuantity.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.txtQuantity.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtQuantity.Properties.Appearance.Options.UseFont = True
        Me.txtQuantity.Properties.Appearance.Options.UseForeColor = True
        Me.txtQuantity.Properties.Appearance.Options.UseTextOptions = True
        Me.txtQuantity.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtQuantity.Properties.AutoHeight = False
        Me.txtQuantity.Properties.Mask.EditMask = "\d+"
        Me.txtQuantity.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.txtQuantity.Size = New System.Drawing.Size(86, 28)
        Me.txtQuantity.StyleController = Me.LayoutControl1
        Me.txtQuantity.TabIndex = 1
        'lblQuantity
        Me.lblQuantity.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.lblQuantity.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblQuantity.Location = New System.Drawing.Point(117, 52)
        Me.lblQuantity.Name = "lblQuantity"
        Me.lblQuantity.Size = New System.Drawing.Size(86, 28)
        Me.lblQuantity.StyleController = Me.LayoutControl1
        Me.lblQuantity.TabIndex = 51
        Me.lblQuantity.Text = "Quantity"
        'txtItem
        Me.txtItem.EditValue = ""
        Me.txtItem.Location = New System.Drawing.Point(72, 12)
        Me.txtItem.MenuManager = Me.BarManager1
        Me.txtItem.Name = "txtItem"
        Me.txtItem.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.txtItem.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtItem.Properties.Appearance.Options.UseFont = True
        Me.txtItem.Properties.Appearance.Options.UseForeColor = True
        Me.txtItem.Properties.Appearance.Options.UseTextOptions = True
        Me.txtItem.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.txtItem.Properties.AutoHeight = False
        Me.txtItem.Properties.ReadOnly = True
        Me.txtItem.Size = New System.Drawing.Size(219, 31)
        Me.txtItem.StyleController = Me.LayoutControl1
        Me.txtItem.TabIndex = 1
        Me.txtItem.TabStop = False
        'txtComment
        Me.txtComment.EditValue = ""
        Me.txtComment.Location = New System.Drawing.Point(392, 52)
        Me.txtComment.MenuManager = Me.BarManager1
        Me.txtComment.Name = "txtComment"
        Me.txtComment.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.txtComment.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtComment.Properties.Appearance.Options.UseFont = True
        Me.txtComment.Properties.Appearance.Options.UseForeColor = True
        Me.txtComment.Properties.AutoHeight = False
        Me.txtComment.Size = New System.Drawing.Size(380, 28)
        Me.txtComment.StyleController = Me.LayoutControl1
        Me.txtComment.TabIndex = 2
        'lblDescription
        Me.lblDescription.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.lblDescription.Location = New System.Drawing.Point(295, 12)
        Me.lblDescription.Name = "lblDescription"
        Me.lblDescription.Size = New System.Drawing.Size(96, 28)
        Me.lblDescription.StyleController = Me.LayoutControl1
        Me.lblDescription.TabIndex = 119
        Me.lblDescription.Text = "Description"
        'txtDescription
        Me.txtDescription.EditValue = ""
        Me.txtDescription.Location = New System.Drawing.Point(395, 12)
        Me.txtDescription.MenuManager = Me.BarManager1
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.txtDescription.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtDescription.Properties.Appearance.Options.UseFont = True
        Me.txtDescription.Properties.Appearance.Options.UseForeColor = True
        Me.txtDescription.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDescription.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.txtDescription.Properties.AutoHeight = False
        Me.txtDescription.Properties.ReadOnly = True
        Me.txtDescription.Size = New System.Drawing.Size(377, 28)
        Me.txtDescription.StyleController = Me.LayoutControl1
        Me.txtDescription.TabIndex = 1
        Me.txtDescription.TabStop = False
        'lblLine
        Me.lblLine.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.lblLine.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblLine.Location = New System.Drawing.Point(12, 52)
        Me.lblLine.Name = "lblLine"
        Me.lblLine.Size = New System.Drawing.Size(56, 28)
        Me.lblLine.StyleController = Me.LayoutControl1
        Me.lblLine.TabIndex = 121
        Me.lblLine.Text = "Line"
        'txtLine
        Me.txtLine.EditValue = "1"
        Me.txtLine.Location = New System.Drawing.Point(72, 52)
        Me.txtLine.MenuManager = Me.BarManager1
        Me.txtLine.Name = "txtLine"
        Me.txtLine.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.txtLine.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtLine.Properties.Appearance.Options.UseFont = True
        Me.txtLine.Properties.Appearance.Options.UseForeColor = True
        Me.txtLine.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLine.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtLine.Properties.AutoHeight = False
        Me.txtLine.Properties.ReadOnly = True
        Me.txtLine.Size = New System.Drawing.Size(41, 28)
        Me.txtLine.StyleController = Me.LayoutControl1
        Me.txtLine.TabIndex = 1
        Me.txtLine.TabStop = False
        'LayoutControlGroup1
        Me.LayoutControlGroup1.CustomizationFormText = "Root"
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.LayoutControlItem2, Me.LayoutControlItem3, Me.LayoutControlItem4, Me.LayoutControlItem5, Me.LayoutControlItem6, Me.LayoutControlItem7, Me.LayoutControlItem8, Me.LayoutControlItem9, Me.LayoutControlItem10, Me.LayoutControlItem11})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(784, 456)
        Me.LayoutControlGroup1.Spacing = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlGroup1.Text = "Root"
        Me.LayoutControlGroup1.TextVisible = False
        'LayoutControlItem1
        Me.LayoutControlItem1.Control = Me.lblItem
        Me.LayoutControlItem1.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.MaxSize = New System.Drawing.Size(60, 40)
        Me.LayoutControlItem1.MinSize = New System.Drawing.Size(60, 40)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 10)
        Me.LayoutControlItem1.ShowInCustomizationForm = False
        Me.LayoutControlItem1.Size = New System.Drawing.Size(60, 40)
        Me.LayoutControlItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem1.Text = "LayoutControlItem1"
        Me.LayoutControlItem1.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextToControlDistance = 0
        Me.LayoutControlItem1.TextVisible = False
        'LayoutControlItem2
        Me.LayoutControlItem2.Control = Me.txtItem
        Me.LayoutControlItem2.CustomizationFormText = "LayoutControlItem2"
        Me.LayoutControlItem2.Location = New System.Drawing.Point(60, 0)
        Me.LayoutControlItem2.MaxSize = New System.Drawing.Size(223, 35)
        Me.LayoutControlItem2.MinSize = New System.Drawing.Size(223, 35)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.ShowInCustomizationForm = False
        Me.LayoutControlItem2.Size = New System.Drawing.Size(223, 40)
        Me.LayoutControlItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem2.Text = "LayoutControlItem2"
        Me.LayoutControlItem2.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextToControlDistance = 0
        Me.LayoutControlItem2.TextVisible = False
        'LayoutControlItem3
        Me.LayoutControlItem3.Control = Me.lblDescription
        Me.LayoutControlItem3.CustomizationFormText = "LayoutControlItem3"
        Me.LayoutControlItem3.Location = New System.Drawing.Point(283, 0)
        Me.LayoutControlItem3.MaxSize = New System.Drawing.Size(100, 40)
        Me.LayoutControlItem3.MinSize = New System.Drawing.Size(100, 40)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 10)
        Me.LayoutControlItem3.ShowInCustomizationForm = False
        Me.LayoutControlItem3.Size = New System.Drawing.Size(100, 40)
        Me.LayoutControlItem3.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem3.Text = "LayoutControlItem3"
        Me.LayoutControlItem3.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextToControlDistance = 0
        Me.LayoutControlItem3.TextVisible = False
        'LayoutControlItem4
        Me.LayoutControlItem4.Control = Me.txtDescription
        Me.LayoutControlItem4.CustomizationFormText = "LayoutControlItem4"
        Me.LayoutControlItem4.Location = New System.Drawing.Point(383, 0)
        Me.LayoutControlItem4.MaxSize = New System.Drawing.Size(406, 40)
        Me.LayoutControlItem4.MinSize = New System.Drawing.Size(379, 40)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 10)
        Me.LayoutControlItem4.ShowInCustomizationForm = False
        Me.LayoutControlItem4.Size = New System.Drawing.Size(381, 40)
        Me.LayoutControlItem4.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem4.Text = "LayoutControlItem4"
        Me.LayoutControlItem4.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem4.TextToControlDistance = 0
        Me.LayoutControlItem4.TextVisible = False
        'LayoutControlItem5
        Me.LayoutControlItem5.Control = Me.lblLine
        Me.LayoutControlItem5.CustomizationFormText = "LayoutControlItem5"
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 40)
        Me.LayoutControlItem5.MaxSize = New System.Drawing.Size(60, 40)
        Me.LayoutControlItem5.MinSize = New System.Drawing.Size(60, 40)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 10)
        Me.LayoutControlItem5.ShowInCustomizationForm = False
        Me.LayoutControlItem5.Size = New System.Drawing.Size(60, 40)
        Me.LayoutControlItem5.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem5.Text = "LayoutControlItem5"
        Me.LayoutControlItem5.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem5.TextToControlDistance = 0
        Me.LayoutControlItem5.TextVisible = False
        'LayoutControlItem6
        Me.LayoutControlItem6.Control = Me.txtLine
        Me.LayoutControlItem6.CustomizationFormText = "LayoutControlItem6"
        Me.LayoutControlItem6.Location = New System.Drawing.Point(60, 40)
        Me.LayoutControlItem6.MaxSize = New System.Drawing.Size(45, 40)
        Me.LayoutControlItem6.MinSize = New System.Drawing.Size(45, 40)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 10)
        Me.LayoutControlItem6.ShowInCustomizationForm = False
        Me.LayoutControlItem6.Size = New System.Drawing.Size(45, 40)
        Me.LayoutControlItem6.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem6.Text = "LayoutControlItem6"
        Me.LayoutControlItem6.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem6.TextToControlDistance = 0
        Me.LayoutControlItem6.TextVisible = False
        'LayoutControlItem7
        Me.LayoutControlItem7.Control = Me.lblQuantity
        Me.LayoutControlItem7.CustomizationFormText = "LayoutControlItem7"
        Me.LayoutControlItem7.Location = New System.Drawing.Point(105, 40)
        Me.LayoutControlItem7.MaxSize = New System.Drawing.Size(90, 40)
        Me.LayoutControlItem7.MinSize = New System.Drawing.Size(90, 40)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 10)
        Me.LayoutControlItem7.ShowInCustomizationForm = False
        Me.LayoutControlItem7.Size = New System.Drawing.Size(90, 40)
        Me.LayoutControlItem7.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem7.Text = "LayoutControlItem7"
        Me.LayoutControlItem7.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem7.TextToControlDistance = 0
        Me.LayoutControlItem7.TextVisible = False
        'LayoutControlItem8
        Me.LayoutControlItem8.Control = Me.txtQuantity
        Me.LayoutControlItem8.CustomizationFormText = "LayoutControlItem8"
        Me.LayoutControlItem8.Location = New System.Drawing.Point(195, 40)
        Me.LayoutControlItem8.MaxSize = New System.Drawing.Size(90, 40)
        Me.LayoutControlItem8.MinSize = New System.Drawing.Size(90, 40)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 10)
        Me.LayoutControlItem8.ShowInCustomizationForm = False
        Me.LayoutControlItem8.Size = New System.Drawing.Size(90, 40)
        Me.LayoutControlItem8.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem8.Text = "LayoutControlItem8"
        Me.LayoutControlItem8.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem8.TextToControlDistance = 0
        Me.LayoutControlItem8.TextVisible = False
        'LayoutControlItem9
        Me.LayoutControlItem9.Control = Me.lblComment
        Me.LayoutControlItem9.CustomizationFormText = "LayoutControlItem9"
        Me.LayoutControlItem9.Location = New System.Drawing.Point(285, 40)
        Me.LayoutControlItem9.MaxSize = New System.Drawing.Size(95, 40)
        Me.LayoutControlItem9.MinSize = New System.Drawing.Size(95, 40)
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 10)
        Me.LayoutControlItem9.ShowInCustomizationForm = False
        Me.LayoutControlItem9.Size = New System.Drawing.Size(95, 40)
        Me.LayoutControlItem9.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem9.Text = "LayoutControlItem9"
        Me.LayoutControlItem9.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem9.TextToControlDistance = 0
        Me.LayoutControlItem9.TextVisible = False
        'LayoutControlItem10
        Me.LayoutControlItem10.Control = Me.txtComment
        Me.LayoutControlItem10.CustomizationFormText = "LayoutControlItem10"
        Me.LayoutControlItem10.Location = New System.Drawing.Point(380, 40)
        Me.LayoutControlItem10.MaxSize = New System.Drawing.Size(406, 40)
        Me.LayoutControlItem10.MinSize = New System.Drawing.Size(379, 40)
        Me.LayoutControlItem10.Name = "LayoutControlItem10"
        Me.LayoutControlItem10.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 10)
        Me.LayoutControlItem10.ShowInCustomizationForm = False
        Me.LayoutControlItem10.Size = New System.Drawing.Size(384, 40)
        Me.LayoutControlItem10.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem10.Text = "LayoutControlItem10"
        Me.LayoutControlItem10.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem10.TextToControlDistance = 0
        Me.LayoutControlItem10.TextVisible = False
        'LayoutControlItem11
        Me.LayoutControlItem11.Control = Me.grdItemList
        Me.LayoutControlItem11.CustomizationFormText = "LayoutControlItem11"
        Me.LayoutControlItem11.Location = New System.Drawing.Point(0, 80)
        Me.LayoutControlItem11.Name = "LayoutControlItem11"
        Me.LayoutControlItem11.Size = New System.Drawing.Size(764, 356)
        Me.LayoutControlItem11.Text = "LayoutControlItem11"
        Me.LayoutControlItem11.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem11.TextToControlDistance = 0
        Me.LayoutControlItem11.TextVisible = False
        'TransferTicketWrite
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 527)
        Me.Controls.Add(Me.LayoutControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.KeyPreview = True
        LookAndFeel.SkinName = "Dashboard Blue"
        LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "TransferTicketWrite"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Write Transfer Ticket"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.grdItemList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grvItemList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtQuantity.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtItem.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtComment.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDescription.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLine.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
