<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DegreeDayRoute
    Inherits Energy_Trac.[_Base]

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
        Me.BarManager1 = New DevExpress.XtraBars.BarManager
        Me.Bar1 = New DevExpress.XtraBars.Bar
        Me.btnSave = New DevExpress.XtraBars.BarLargeButtonItem
        Me.btnUndo = New DevExpress.XtraBars.BarLargeButtonItem
        Me.btnEndRouteSelection = New DevExpress.XtraBars.BarLargeButtonItem
        Me.btnViewRoute = New DevExpress.XtraBars.BarLargeButtonItem
        Me.btnClose = New DevExpress.XtraBars.BarLargeButtonItem
        Me.btnHelp = New DevExpress.XtraBars.BarLargeButtonItem
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl
        Me.lblVersion = New DevExpress.XtraBars.BarStaticItem
        Me.lblCopyright = New DevExpress.XtraBars.BarStaticItem
        Me.grpSelectRouteSortingOrder = New DevExpress.XtraEditors.GroupControl
        Me.radSelectRouteSortingOrder = New DevExpress.XtraEditors.RadioGroup
        Me.grpSelectTanksToInclude = New DevExpress.XtraEditors.GroupControl
        Me.radSelectTanksToInclude = New DevExpress.XtraEditors.RadioGroup
        Me.grpSelectDegreeDayRange = New DevExpress.XtraEditors.GroupControl
        Me.txtMaximumDegreeDay = New DevExpress.XtraEditors.TextEdit
        Me.lblMaximumDegreeDay = New DevExpress.XtraEditors.LabelControl
        Me.txtMinimumDegreeDay = New DevExpress.XtraEditors.TextEdit
        Me.lblMinimumDegreeDay = New DevExpress.XtraEditors.LabelControl
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.repoChkSelect = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpSelectRouteSortingOrder, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpSelectRouteSortingOrder.SuspendLayout()
        CType(Me.radSelectRouteSortingOrder.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpSelectTanksToInclude, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpSelectTanksToInclude.SuspendLayout()
        CType(Me.radSelectTanksToInclude.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpSelectDegreeDayRange, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpSelectDegreeDayRange.SuspendLayout()
        CType(Me.txtMaximumDegreeDay.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMinimumDegreeDay.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.repoChkSelect, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnClose, Me.btnSave, Me.lblVersion, Me.lblCopyright, Me.btnUndo, Me.btnEndRouteSelection, Me.btnViewRoute, Me.btnHelp})
        Me.BarManager1.MaxItemId = 9
        '
        'Bar1
        '
        Me.Bar1.BarItemHorzIndent = 15
        Me.Bar1.BarItemVertIndent = 5
        Me.Bar1.BarName = "Tools"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnSave, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnUndo), New DevExpress.XtraBars.LinkPersistInfo(Me.btnEndRouteSelection), New DevExpress.XtraBars.LinkPersistInfo(Me.btnViewRoute), New DevExpress.XtraBars.LinkPersistInfo(Me.btnClose, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnHelp)})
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
        'btnEndRouteSelection
        '
        Me.btnEndRouteSelection.Caption = "End Selection"
        Me.btnEndRouteSelection.Id = 6
        Me.btnEndRouteSelection.LargeGlyph = My.Resources.Resources.SystemCheck
        Me.btnEndRouteSelection.Name = "btnEndRouteSelection"
        '
        'btnViewRoute
        '
        Me.btnViewRoute.Caption = "View Route"
        Me.btnViewRoute.Id = 7
        Me.btnViewRoute.LargeGlyph = My.Resources.Resources.Routes
        Me.btnViewRoute.Name = "btnViewRoute"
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
        Me.btnHelp.Id = 8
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
        Me.lblCopyright.Caption = "© Northwind Labs, a Fabrikam company"
        Me.lblCopyright.Id = 4
        Me.lblCopyright.Name = "lblCopyright"
        Me.lblCopyright.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'grpSelectRouteSortingOrder
        '
        Me.grpSelectRouteSortingOrder.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.grpSelectRouteSortingOrder.Appearance.Options.UseFont = True
        Me.grpSelectRouteSortingOrder.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.grpSelectRouteSortingOrder.AppearanceCaption.Options.UseFont = True
        Me.grpSelectRouteSortingOrder.Controls.Add(Me.radSelectRouteSortingOrder)
        Me.grpSelectRouteSortingOrder.Location = New System.Drawing.Point(446, 157)
        Me.grpSelectRouteSortingOrder.Name = "grpSelectRouteSortingOrder"
        Me.grpSelectRouteSortingOrder.Size = New System.Drawing.Size(308, 118)
        Me.grpSelectRouteSortingOrder.TabIndex = 6
        Me.grpSelectRouteSortingOrder.Text = "Select Route Sorting Order"
        '
        'radSelectRouteSortingOrder
        '
        Me.radSelectRouteSortingOrder.Location = New System.Drawing.Point(20, 34)
        Me.radSelectRouteSortingOrder.MenuManager = Me.BarManager1
        Me.radSelectRouteSortingOrder.Name = "radSelectRouteSortingOrder"
        Me.radSelectRouteSortingOrder.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.radSelectRouteSortingOrder.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.radSelectRouteSortingOrder.Properties.Appearance.Options.UseBackColor = True
        Me.radSelectRouteSortingOrder.Properties.Appearance.Options.UseFont = True
        Me.radSelectRouteSortingOrder.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.radSelectRouteSortingOrder.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Route Sequence Number"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Customer Number")})
        Me.radSelectRouteSortingOrder.Size = New System.Drawing.Size(264, 84)
        Me.radSelectRouteSortingOrder.TabIndex = 0
        '
        'grpSelectTanksToInclude
        '
        Me.grpSelectTanksToInclude.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.grpSelectTanksToInclude.Appearance.Options.UseFont = True
        Me.grpSelectTanksToInclude.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.grpSelectTanksToInclude.AppearanceCaption.Options.UseFont = True
        Me.grpSelectTanksToInclude.Controls.Add(Me.radSelectTanksToInclude)
        Me.grpSelectTanksToInclude.Location = New System.Drawing.Point(446, 282)
        Me.grpSelectTanksToInclude.Name = "grpSelectTanksToInclude"
        Me.grpSelectTanksToInclude.Size = New System.Drawing.Size(308, 168)
        Me.grpSelectTanksToInclude.TabIndex = 6
        Me.grpSelectTanksToInclude.Text = "Select Tanks to Include"
        '
        'radSelectTanksToInclude
        '
        Me.radSelectTanksToInclude.Location = New System.Drawing.Point(20, 34)
        Me.radSelectTanksToInclude.MenuManager = Me.BarManager1
        Me.radSelectTanksToInclude.Name = "radSelectTanksToInclude"
        Me.radSelectTanksToInclude.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.radSelectTanksToInclude.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.radSelectTanksToInclude.Properties.Appearance.Options.UseBackColor = True
        Me.radSelectTanksToInclude.Properties.Appearance.Options.UseFont = True
        Me.radSelectTanksToInclude.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.radSelectTanksToInclude.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "All Tanks"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "All Tanks Except 'Will Call'"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Only 'Will Call'")})
        Me.radSelectTanksToInclude.Size = New System.Drawing.Size(264, 116)
        Me.radSelectTanksToInclude.TabIndex = 1
        '
        'grpSelectDegreeDayRange
        '
        Me.grpSelectDegreeDayRange.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.grpSelectDegreeDayRange.Appearance.Options.UseFont = True
        Me.grpSelectDegreeDayRange.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.grpSelectDegreeDayRange.AppearanceCaption.Options.UseFont = True
        Me.grpSelectDegreeDayRange.Controls.Add(Me.txtMaximumDegreeDay)
        Me.grpSelectDegreeDayRange.Controls.Add(Me.lblMaximumDegreeDay)
        Me.grpSelectDegreeDayRange.Controls.Add(Me.txtMinimumDegreeDay)
        Me.grpSelectDegreeDayRange.Controls.Add(Me.lblMinimumDegreeDay)
        Me.grpSelectDegreeDayRange.Location = New System.Drawing.Point(446, 12)
        Me.grpSelectDegreeDayRange.Name = "grpSelectDegreeDayRange"
        Me.grpSelectDegreeDayRange.Size = New System.Drawing.Size(308, 138)
        Me.grpSelectDegreeDayRange.TabIndex = 13
        Me.grpSelectDegreeDayRange.Text = "Select Degree Day Range"
        '
        'txtMaximumDegreeDay
        '
        Me.txtMaximumDegreeDay.EditValue = "99999"
        Me.txtMaximumDegreeDay.Enabled = False
        Me.txtMaximumDegreeDay.Location = New System.Drawing.Point(223, 92)
        Me.txtMaximumDegreeDay.MenuManager = Me.BarManager1
        Me.txtMaximumDegreeDay.Name = "txtMaximumDegreeDay"
        Me.txtMaximumDegreeDay.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.txtMaximumDegreeDay.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtMaximumDegreeDay.Properties.Appearance.Options.UseFont = True
        Me.txtMaximumDegreeDay.Properties.Appearance.Options.UseForeColor = True
        Me.txtMaximumDegreeDay.Properties.Appearance.Options.UseTextOptions = True
        Me.txtMaximumDegreeDay.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtMaximumDegreeDay.Properties.AutoHeight = False
        Me.txtMaximumDegreeDay.Properties.Mask.EditMask = "d"
        Me.txtMaximumDegreeDay.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtMaximumDegreeDay.Properties.MaxLength = 5
        Me.txtMaximumDegreeDay.Size = New System.Drawing.Size(77, 27)
        Me.txtMaximumDegreeDay.TabIndex = 2
        '
        'lblMaximumDegreeDay
        '
        Me.lblMaximumDegreeDay.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.lblMaximumDegreeDay.Location = New System.Drawing.Point(22, 95)
        Me.lblMaximumDegreeDay.Name = "lblMaximumDegreeDay"
        Me.lblMaximumDegreeDay.Size = New System.Drawing.Size(186, 23)
        Me.lblMaximumDegreeDay.TabIndex = 55
        Me.lblMaximumDegreeDay.Text = "Maximum Degree Day"
        '
        'txtMinimumDegreeDay
        '
        Me.txtMinimumDegreeDay.EditValue = "0"
        Me.txtMinimumDegreeDay.Enabled = False
        Me.txtMinimumDegreeDay.Location = New System.Drawing.Point(223, 48)
        Me.txtMinimumDegreeDay.MenuManager = Me.BarManager1
        Me.txtMinimumDegreeDay.Name = "txtMinimumDegreeDay"
        Me.txtMinimumDegreeDay.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.txtMinimumDegreeDay.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtMinimumDegreeDay.Properties.Appearance.Options.UseFont = True
        Me.txtMinimumDegreeDay.Properties.Appearance.Options.UseForeColor = True
        Me.txtMinimumDegreeDay.Properties.Appearance.Options.UseTextOptions = True
        Me.txtMinimumDegreeDay.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtMinimumDegreeDay.Properties.AutoHeight = False
        Me.txtMinimumDegreeDay.Properties.Mask.EditMask = "d"
        Me.txtMinimumDegreeDay.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtMinimumDegreeDay.Properties.MaxLength = 5
        Me.txtMinimumDegreeDay.Properties.ValidateOnEnterKey = True
        Me.txtMinimumDegreeDay.Size = New System.Drawing.Size(77, 27)
        Me.txtMinimumDegreeDay.TabIndex = 1
        '
        'lblMinimumDegreeDay
        '
        Me.lblMinimumDegreeDay.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.lblMinimumDegreeDay.Location = New System.Drawing.Point(22, 51)
        Me.lblMinimumDegreeDay.Name = "lblMinimumDegreeDay"
        Me.lblMinimumDegreeDay.Size = New System.Drawing.Size(182, 23)
        Me.lblMinimumDegreeDay.TabIndex = 53
        Me.lblMinimumDegreeDay.Text = "Minimum Degree Day"
        '
        'GridControl1
        '
        Me.GridControl1.Location = New System.Drawing.Point(12, 12)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.MenuManager = Me.BarManager1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.repoChkSelect})
        Me.GridControl1.Size = New System.Drawing.Size(422, 438)
        Me.GridControl1.TabIndex = 18
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.GridView1.Appearance.Row.Options.UseFont = True
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsSelection.MultiSelect = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowIndicator = False
        '
        'repoChkSelect
        '
        Me.repoChkSelect.AutoHeight = False
        Me.repoChkSelect.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style14
        Me.repoChkSelect.Name = "repoChkSelect"
        Me.repoChkSelect.PictureChecked = My.Resources.Resources.checkbox4_th1
        Me.repoChkSelect.PictureUnchecked = My.Resources.Resources.checkbox_unchecked_gray_th1
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.GridControl1)
        Me.LayoutControl1.Controls.Add(Me.grpSelectTanksToInclude)
        Me.LayoutControl1.Controls.Add(Me.grpSelectDegreeDayRange)
        Me.LayoutControl1.Controls.Add(Me.grpSelectRouteSortingOrder)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 65)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(784, 462)
        Me.LayoutControl1.TabIndex = 23
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.CustomizationFormText = "LayoutControlGroup1"
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.LayoutControlItem2, Me.LayoutControlItem3, Me.LayoutControlItem4})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(784, 462)
        Me.LayoutControlGroup1.Spacing = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlGroup1.Text = "LayoutControlGroup1"
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.GridControl1
        Me.LayoutControlItem1.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 10, 2, 2)
        Me.LayoutControlItem1.ShowInCustomizationForm = False
        Me.LayoutControlItem1.Size = New System.Drawing.Size(434, 442)
        Me.LayoutControlItem1.Text = "LayoutControlItem1"
        Me.LayoutControlItem1.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextToControlDistance = 0
        Me.LayoutControlItem1.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.grpSelectDegreeDayRange
        Me.LayoutControlItem2.ControlAlignment = System.Drawing.ContentAlignment.TopRight
        Me.LayoutControlItem2.CustomizationFormText = "LayoutControlItem2"
        Me.LayoutControlItem2.Location = New System.Drawing.Point(434, 0)
        Me.LayoutControlItem2.MaxSize = New System.Drawing.Size(330, 145)
        Me.LayoutControlItem2.MinSize = New System.Drawing.Size(330, 145)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 20, 2, 5)
        Me.LayoutControlItem2.ShowInCustomizationForm = False
        Me.LayoutControlItem2.Size = New System.Drawing.Size(330, 145)
        Me.LayoutControlItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem2.Text = "LayoutControlItem2"
        Me.LayoutControlItem2.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextToControlDistance = 0
        Me.LayoutControlItem2.TextVisible = False
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.grpSelectRouteSortingOrder
        Me.LayoutControlItem3.ControlAlignment = System.Drawing.ContentAlignment.TopRight
        Me.LayoutControlItem3.CustomizationFormText = "LayoutControlItem3"
        Me.LayoutControlItem3.Location = New System.Drawing.Point(434, 145)
        Me.LayoutControlItem3.MaxSize = New System.Drawing.Size(330, 125)
        Me.LayoutControlItem3.MinSize = New System.Drawing.Size(330, 125)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 20, 2, 5)
        Me.LayoutControlItem3.ShowInCustomizationForm = False
        Me.LayoutControlItem3.Size = New System.Drawing.Size(330, 125)
        Me.LayoutControlItem3.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem3.Text = "LayoutControlItem3"
        Me.LayoutControlItem3.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextToControlDistance = 0
        Me.LayoutControlItem3.TextVisible = False
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.grpSelectTanksToInclude
        Me.LayoutControlItem4.ControlAlignment = System.Drawing.ContentAlignment.TopRight
        Me.LayoutControlItem4.CustomizationFormText = "LayoutControlItem4"
        Me.LayoutControlItem4.Location = New System.Drawing.Point(434, 270)
        Me.LayoutControlItem4.MaxSize = New System.Drawing.Size(330, 172)
        Me.LayoutControlItem4.MinSize = New System.Drawing.Size(330, 172)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 20, 2, 2)
        Me.LayoutControlItem4.ShowInCustomizationForm = False
        Me.LayoutControlItem4.Size = New System.Drawing.Size(330, 172)
        Me.LayoutControlItem4.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem4.Text = "LayoutControlItem4"
        Me.LayoutControlItem4.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem4.TextToControlDistance = 0
        Me.LayoutControlItem4.TextVisible = False
        '
        'DegreeDayRoute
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
        Me.Name = "DegreeDayRoute"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Degree Day Route"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpSelectRouteSortingOrder, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpSelectRouteSortingOrder.ResumeLayout(False)
        CType(Me.radSelectRouteSortingOrder.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpSelectTanksToInclude, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpSelectTanksToInclude.ResumeLayout(False)
        CType(Me.radSelectTanksToInclude.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpSelectDegreeDayRange, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpSelectDegreeDayRange.ResumeLayout(False)
        Me.grpSelectDegreeDayRange.PerformLayout()
        CType(Me.txtMaximumDegreeDay.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMinimumDegreeDay.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.repoChkSelect, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents grpSelectTanksToInclude As DevExpress.XtraEditors.GroupControl
    Friend WithEvents grpSelectRouteSortingOrder As DevExpress.XtraEditors.GroupControl
    Friend WithEvents radSelectRouteSortingOrder As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents radSelectTanksToInclude As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents btnEndRouteSelection As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnViewRoute As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents grpSelectDegreeDayRange As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtMaximumDegreeDay As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblMaximumDegreeDay As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtMinimumDegreeDay As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblMinimumDegreeDay As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnHelp As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents repoChkSelect As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
End Class
