<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CustomerSearch
    Inherits Energy_Trac._Base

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CustomerSearch))
        Me.lblFindCustomer = New DevExpress.XtraEditors.LabelControl
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton
        Me.btnNewCustomer = New DevExpress.XtraEditors.SimpleButton
        Me.btnSelectCustomer = New DevExpress.XtraEditors.SimpleButton
        Me.grdFindCustomer = New DevExpress.XtraGrid.GridControl
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemcheckEdit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.btnRoute = New DevExpress.XtraEditors.SimpleButton
        Me.txtFindCustomer = New DevExpress.XtraEditors.TextEdit
        Me.btnHelp = New DevExpress.XtraEditors.SimpleButton
        Me.btnRecent = New DevExpress.XtraEditors.SimpleButton
        Me.btnSearch = New DevExpress.XtraEditors.SimpleButton
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup
        Me.lciFindCustomer = New DevExpress.XtraLayout.LayoutControlItem
        Me.lcigrdFindCustomer = New DevExpress.XtraLayout.LayoutControlItem
        Me.lcitxtFindCustomer = New DevExpress.XtraLayout.LayoutControlItem
        Me.lcibtnSearch = New DevExpress.XtraLayout.LayoutControlItem
        Me.lcibtnRecent = New DevExpress.XtraLayout.LayoutControlItem
        Me.lcibtnHelp = New DevExpress.XtraLayout.LayoutControlItem
        Me.lcibtnRoute = New DevExpress.XtraLayout.LayoutControlItem
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem
        Me.lcibtnSelectCustomer = New DevExpress.XtraLayout.LayoutControlItem
        Me.lcibtnNewCustomer = New DevExpress.XtraLayout.LayoutControlItem
        Me.lcibtnClose = New DevExpress.XtraLayout.LayoutControlItem
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.grdFindCustomer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemcheckEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFindCustomer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciFindCustomer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcigrdFindCustomer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcitxtFindCustomer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcibtnSearch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcibtnRecent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcibtnHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcibtnRoute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcibtnSelectCustomer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcibtnNewCustomer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcibtnClose, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblFindCustomer
        '
        Me.lblFindCustomer.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.lblFindCustomer.Location = New System.Drawing.Point(12, 12)
        Me.lblFindCustomer.Name = "lblFindCustomer"
        Me.lblFindCustomer.Size = New System.Drawing.Size(121, 23)
        Me.lblFindCustomer.StyleController = Me.LayoutControl1
        Me.lblFindCustomer.TabIndex = 42
        Me.lblFindCustomer.Text = "Find Customer"
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.btnClose)
        Me.LayoutControl1.Controls.Add(Me.btnNewCustomer)
        Me.LayoutControl1.Controls.Add(Me.btnSelectCustomer)
        Me.LayoutControl1.Controls.Add(Me.lblFindCustomer)
        Me.LayoutControl1.Controls.Add(Me.grdFindCustomer)
        Me.LayoutControl1.Controls.Add(Me.btnRoute)
        Me.LayoutControl1.Controls.Add(Me.txtFindCustomer)
        Me.LayoutControl1.Controls.Add(Me.btnHelp)
        Me.LayoutControl1.Controls.Add(Me.btnRecent)
        Me.LayoutControl1.Controls.Add(Me.btnSearch)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(784, 527)
        Me.LayoutControl1.TabIndex = 49
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.btnClose.Appearance.Options.UseFont = True
        Me.btnClose.Image = My.Resources.Resources.Close
        Me.btnClose.Location = New System.Drawing.Point(592, 474)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(175, 41)
        Me.btnClose.StyleController = Me.LayoutControl1
        Me.btnClose.TabIndex = 4
        Me.btnClose.Text = "Close"
        '
        'btnNewCustomer
        '
        Me.btnNewCustomer.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.btnNewCustomer.Appearance.Options.UseFont = True
        Me.btnNewCustomer.Image = My.Resources.Resources.Customers
        Me.btnNewCustomer.Location = New System.Drawing.Point(399, 474)
        Me.btnNewCustomer.Name = "btnNewCustomer"
        Me.btnNewCustomer.Size = New System.Drawing.Size(189, 40)
        Me.btnNewCustomer.StyleController = Me.LayoutControl1
        Me.btnNewCustomer.TabIndex = 50
        Me.btnNewCustomer.Text = "New Customer"
        Me.btnNewCustomer.Visible = False
        '
        'btnSelectCustomer
        '
        Me.btnSelectCustomer.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.btnSelectCustomer.Appearance.Options.UseFont = True
        Me.btnSelectCustomer.Image = My.Resources.Resources.CustomerSelect
        Me.btnSelectCustomer.Location = New System.Drawing.Point(194, 474)
        Me.btnSelectCustomer.Name = "btnSelectCustomer"
        Me.btnSelectCustomer.Size = New System.Drawing.Size(201, 40)
        Me.btnSelectCustomer.StyleController = Me.LayoutControl1
        Me.btnSelectCustomer.TabIndex = 50
        Me.btnSelectCustomer.Text = "Select Customer"
        '
        'grdFindCustomer
        '
        Me.grdFindCustomer.Location = New System.Drawing.Point(12, 46)
        Me.grdFindCustomer.MainView = Me.GridView1
        Me.grdFindCustomer.Name = "grdFindCustomer"
        Me.grdFindCustomer.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemcheckEdit})
        Me.grdFindCustomer.Size = New System.Drawing.Size(760, 424)
        Me.grdFindCustomer.TabIndex = 2
        Me.grdFindCustomer.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.GridView1.Appearance.Row.Options.UseFont = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn6, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5})
        Me.GridView1.GridControl = Me.grdFindCustomer
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowIndicator = False
        '
        'GridColumn1
        '
        Me.GridColumn1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.GridColumn1.AppearanceCell.Options.UseFont = True
        Me.GridColumn1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.GridColumn1.AppearanceHeader.Options.UseFont = True
        Me.GridColumn1.Caption = "Select"
        Me.GridColumn1.ColumnEdit = Me.RepositoryItemcheckEdit
        Me.GridColumn1.FieldName = "SelectId"
        Me.GridColumn1.MaxWidth = 60
        Me.GridColumn1.MinWidth = 60
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 60
        '
        'RepositoryItemcheckEdit
        '
        Me.RepositoryItemcheckEdit.Appearance.Options.UseFont = True
        Me.RepositoryItemcheckEdit.AutoHeight = False
        Me.RepositoryItemcheckEdit.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.UserDefined
        Me.RepositoryItemcheckEdit.DisplayValueChecked = "1"
        Me.RepositoryItemcheckEdit.DisplayValueUnchecked = "0"
        Me.RepositoryItemcheckEdit.Name = "RepositoryItemcheckEdit"
        Me.RepositoryItemcheckEdit.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.RepositoryItemcheckEdit.NullText = "0"
        Me.RepositoryItemcheckEdit.PictureChecked = My.Resources.Resources.checkbox4_th1
        Me.RepositoryItemcheckEdit.PictureUnchecked = My.Resources.Resources.checkbox_unchecked_gray_th1
        '
        'GridColumn2
        '
        Me.GridColumn2.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.GridColumn2.AppearanceCell.Options.UseFont = True
        Me.GridColumn2.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.GridColumn2.AppearanceHeader.Options.UseFont = True
        Me.GridColumn2.Caption = "Customer #"
        Me.GridColumn2.FieldName = "cust_id"
        Me.GridColumn2.MaxWidth = 110
        Me.GridColumn2.MinWidth = 110
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        Me.GridColumn2.Width = 110
        '
        'GridColumn6
        '
        Me.GridColumn6.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.GridColumn6.AppearanceCell.Options.UseFont = True
        Me.GridColumn6.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.GridColumn6.AppearanceHeader.Options.UseFont = True
        Me.GridColumn6.Caption = "Customer Name"
        Me.GridColumn6.FieldName = "Customer Name"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.OptionsColumn.AllowEdit = False
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 2
        Me.GridColumn6.Width = 200
        '
        'GridColumn3
        '
        Me.GridColumn3.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.GridColumn3.AppearanceCell.Options.UseFont = True
        Me.GridColumn3.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.GridColumn3.AppearanceHeader.Options.UseFont = True
        Me.GridColumn3.Caption = "Address"
        Me.GridColumn3.FieldName = "addr1"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowEdit = False
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 3
        Me.GridColumn3.Width = 200
        '
        'GridColumn4
        '
        Me.GridColumn4.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.GridColumn4.AppearanceCell.Options.UseFont = True
        Me.GridColumn4.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.GridColumn4.AppearanceHeader.Options.UseFont = True
        Me.GridColumn4.Caption = "City"
        Me.GridColumn4.FieldName = "city"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.AllowEdit = False
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 4
        Me.GridColumn4.Width = 150
        '
        'GridColumn5
        '
        Me.GridColumn5.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.GridColumn5.AppearanceCell.Options.UseFont = True
        Me.GridColumn5.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.GridColumn5.AppearanceHeader.Options.UseFont = True
        Me.GridColumn5.Caption = "State"
        Me.GridColumn5.FieldName = "state"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.OptionsColumn.AllowEdit = False
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 5
        Me.GridColumn5.Width = 71
        '
        'btnRoute
        '
        Me.btnRoute.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.btnRoute.Appearance.Options.UseFont = True
        Me.btnRoute.Image = My.Resources.Resources.Routes
        Me.btnRoute.Location = New System.Drawing.Point(12, 474)
        Me.btnRoute.Name = "btnRoute"
        Me.btnRoute.Size = New System.Drawing.Size(125, 41)
        Me.btnRoute.StyleController = Me.LayoutControl1
        Me.btnRoute.TabIndex = 46
        Me.btnRoute.Text = "Route"
        '
        'txtFindCustomer
        '
        Me.txtFindCustomer.EditValue = ""
        Me.txtFindCustomer.Location = New System.Drawing.Point(137, 12)
        Me.txtFindCustomer.Name = "txtFindCustomer"
        Me.txtFindCustomer.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.txtFindCustomer.Properties.Appearance.Options.UseFont = True
        Me.txtFindCustomer.Properties.AutoHeight = False
        Me.txtFindCustomer.Size = New System.Drawing.Size(220, 28)
        Me.txtFindCustomer.StyleController = Me.LayoutControl1
        Me.txtFindCustomer.TabIndex = 1
        '
        'btnHelp
        '
        Me.btnHelp.Image = My.Resources.Resources.Help
        Me.btnHelp.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnHelp.Location = New System.Drawing.Point(746, 12)
        Me.btnHelp.Name = "btnHelp"
        Me.btnHelp.Size = New System.Drawing.Size(26, 30)
        Me.btnHelp.StyleController = Me.LayoutControl1
        Me.btnHelp.TabIndex = 47
        '
        'btnRecent
        '
        Me.btnRecent.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.btnRecent.Appearance.Options.UseFont = True
        Me.btnRecent.Image = My.Resources.Resources.SearchRecent
        Me.btnRecent.Location = New System.Drawing.Point(492, 12)
        Me.btnRecent.Name = "btnRecent"
        Me.btnRecent.Size = New System.Drawing.Size(127, 28)
        Me.btnRecent.StyleController = Me.LayoutControl1
        Me.btnRecent.TabIndex = 45
        Me.btnRecent.Text = "Recent"
        '
        'btnSearch
        '
        Me.btnSearch.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.btnSearch.Appearance.Options.UseFont = True
        Me.btnSearch.Image = CType(resources.GetObject("btnSearch.Image"), System.Drawing.Image)
        Me.btnSearch.Location = New System.Drawing.Point(361, 12)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(127, 28)
        Me.btnSearch.StyleController = Me.LayoutControl1
        Me.btnSearch.TabIndex = 44
        Me.btnSearch.Text = "Search"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.CustomizationFormText = "LayoutControlGroup1"
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lciFindCustomer, Me.lcigrdFindCustomer, Me.lcitxtFindCustomer, Me.lcibtnSearch, Me.lcibtnRecent, Me.lcibtnHelp, Me.lcibtnRoute, Me.EmptySpaceItem2, Me.lcibtnSelectCustomer, Me.lcibtnNewCustomer, Me.lcibtnClose, Me.EmptySpaceItem1})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.ShowInCustomizationForm = False
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(784, 527)
        Me.LayoutControlGroup1.Spacing = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlGroup1.Text = "Root"
        Me.LayoutControlGroup1.TextVisible = False
        '
        'lciFindCustomer
        '
        Me.lciFindCustomer.Control = Me.lblFindCustomer
        Me.lciFindCustomer.CustomizationFormText = "lciFindCustomer"
        Me.lciFindCustomer.Location = New System.Drawing.Point(0, 0)
        Me.lciFindCustomer.MaxSize = New System.Drawing.Size(125, 27)
        Me.lciFindCustomer.MinSize = New System.Drawing.Size(125, 27)
        Me.lciFindCustomer.Name = "lciFindCustomer"
        Me.lciFindCustomer.ShowInCustomizationForm = False
        Me.lciFindCustomer.Size = New System.Drawing.Size(125, 34)
        Me.lciFindCustomer.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lciFindCustomer.Text = "lciFindCustomer"
        Me.lciFindCustomer.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.lciFindCustomer.TextSize = New System.Drawing.Size(0, 0)
        Me.lciFindCustomer.TextToControlDistance = 0
        Me.lciFindCustomer.TextVisible = False
        '
        'lcigrdFindCustomer
        '
        Me.lcigrdFindCustomer.Control = Me.grdFindCustomer
        Me.lcigrdFindCustomer.CustomizationFormText = "lcigrdFindCustomer"
        Me.lcigrdFindCustomer.Location = New System.Drawing.Point(0, 34)
        Me.lcigrdFindCustomer.Name = "lcigrdFindCustomer"
        Me.lcigrdFindCustomer.ShowInCustomizationForm = False
        Me.lcigrdFindCustomer.Size = New System.Drawing.Size(764, 428)
        Me.lcigrdFindCustomer.Text = "lcigrdFindCustomer"
        Me.lcigrdFindCustomer.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.lcigrdFindCustomer.TextSize = New System.Drawing.Size(0, 0)
        Me.lcigrdFindCustomer.TextToControlDistance = 0
        Me.lcigrdFindCustomer.TextVisible = False
        '
        'lcitxtFindCustomer
        '
        Me.lcitxtFindCustomer.Control = Me.txtFindCustomer
        Me.lcitxtFindCustomer.CustomizationFormText = "lcitxtFindCustomer"
        Me.lcitxtFindCustomer.Location = New System.Drawing.Point(125, 0)
        Me.lcitxtFindCustomer.MaxSize = New System.Drawing.Size(224, 32)
        Me.lcitxtFindCustomer.MinSize = New System.Drawing.Size(224, 32)
        Me.lcitxtFindCustomer.Name = "lcitxtFindCustomer"
        Me.lcitxtFindCustomer.ShowInCustomizationForm = False
        Me.lcitxtFindCustomer.Size = New System.Drawing.Size(224, 34)
        Me.lcitxtFindCustomer.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lcitxtFindCustomer.Text = "lcitxtFindCustomer"
        Me.lcitxtFindCustomer.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.lcitxtFindCustomer.TextSize = New System.Drawing.Size(0, 0)
        Me.lcitxtFindCustomer.TextToControlDistance = 0
        Me.lcitxtFindCustomer.TextVisible = False
        '
        'lcibtnSearch
        '
        Me.lcibtnSearch.Control = Me.btnSearch
        Me.lcibtnSearch.CustomizationFormText = "lcibtnSearch"
        Me.lcibtnSearch.Location = New System.Drawing.Point(349, 0)
        Me.lcibtnSearch.MaxSize = New System.Drawing.Size(131, 32)
        Me.lcibtnSearch.MinSize = New System.Drawing.Size(131, 32)
        Me.lcibtnSearch.Name = "lcibtnSearch"
        Me.lcibtnSearch.ShowInCustomizationForm = False
        Me.lcibtnSearch.Size = New System.Drawing.Size(131, 34)
        Me.lcibtnSearch.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lcibtnSearch.Text = "lcibtnSearch"
        Me.lcibtnSearch.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.lcibtnSearch.TextSize = New System.Drawing.Size(0, 0)
        Me.lcibtnSearch.TextToControlDistance = 0
        Me.lcibtnSearch.TextVisible = False
        '
        'lcibtnRecent
        '
        Me.lcibtnRecent.Control = Me.btnRecent
        Me.lcibtnRecent.CustomizationFormText = "lcibtnRecent"
        Me.lcibtnRecent.Location = New System.Drawing.Point(480, 0)
        Me.lcibtnRecent.MaxSize = New System.Drawing.Size(131, 32)
        Me.lcibtnRecent.MinSize = New System.Drawing.Size(131, 32)
        Me.lcibtnRecent.Name = "lcibtnRecent"
        Me.lcibtnRecent.ShowInCustomizationForm = False
        Me.lcibtnRecent.Size = New System.Drawing.Size(131, 34)
        Me.lcibtnRecent.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lcibtnRecent.Text = "lcibtnRecent"
        Me.lcibtnRecent.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.lcibtnRecent.TextSize = New System.Drawing.Size(0, 0)
        Me.lcibtnRecent.TextToControlDistance = 0
        Me.lcibtnRecent.TextVisible = False
        '
        'lcibtnHelp
        '
        Me.lcibtnHelp.Control = Me.btnHelp
        Me.lcibtnHelp.CustomizationFormText = "lcibtnHelp"
        Me.lcibtnHelp.Location = New System.Drawing.Point(734, 0)
        Me.lcibtnHelp.MaxSize = New System.Drawing.Size(30, 34)
        Me.lcibtnHelp.MinSize = New System.Drawing.Size(30, 34)
        Me.lcibtnHelp.Name = "lcibtnHelp"
        Me.lcibtnHelp.ShowInCustomizationForm = False
        Me.lcibtnHelp.Size = New System.Drawing.Size(30, 34)
        Me.lcibtnHelp.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lcibtnHelp.Text = "lcibtnHelp"
        Me.lcibtnHelp.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.lcibtnHelp.TextSize = New System.Drawing.Size(0, 0)
        Me.lcibtnHelp.TextToControlDistance = 0
        Me.lcibtnHelp.TextVisible = False
        '
        'lcibtnRoute
        '
        Me.lcibtnRoute.Control = Me.btnRoute
        Me.lcibtnRoute.CustomizationFormText = "lcibtnRoute"
        Me.lcibtnRoute.Location = New System.Drawing.Point(0, 462)
        Me.lcibtnRoute.MaxSize = New System.Drawing.Size(129, 48)
        Me.lcibtnRoute.MinSize = New System.Drawing.Size(129, 45)
        Me.lcibtnRoute.Name = "lcibtnRoute"
        Me.lcibtnRoute.ShowInCustomizationForm = False
        Me.lcibtnRoute.Size = New System.Drawing.Size(129, 45)
        Me.lcibtnRoute.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lcibtnRoute.Text = "lcibtnRoute"
        Me.lcibtnRoute.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.lcibtnRoute.TextSize = New System.Drawing.Size(0, 0)
        Me.lcibtnRoute.TextToControlDistance = 0
        Me.lcibtnRoute.TextVisible = False
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.CustomizationFormText = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(611, 0)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.ShowInCustomizationForm = False
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(123, 34)
        Me.EmptySpaceItem2.Text = "EmptySpaceItem2"
        Me.EmptySpaceItem2.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'lcibtnSelectCustomer
        '
        Me.lcibtnSelectCustomer.Control = Me.btnSelectCustomer
        Me.lcibtnSelectCustomer.CustomizationFormText = "lcibtnSelectCustomer"
        Me.lcibtnSelectCustomer.Location = New System.Drawing.Point(182, 462)
        Me.lcibtnSelectCustomer.MaxSize = New System.Drawing.Size(205, 44)
        Me.lcibtnSelectCustomer.MinSize = New System.Drawing.Size(205, 44)
        Me.lcibtnSelectCustomer.Name = "lcibtnSelectCustomer"
        Me.lcibtnSelectCustomer.ShowInCustomizationForm = False
        Me.lcibtnSelectCustomer.Size = New System.Drawing.Size(205, 45)
        Me.lcibtnSelectCustomer.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lcibtnSelectCustomer.Text = "lcibtnSelectCustomer"
        Me.lcibtnSelectCustomer.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.lcibtnSelectCustomer.TextSize = New System.Drawing.Size(0, 0)
        Me.lcibtnSelectCustomer.TextToControlDistance = 0
        Me.lcibtnSelectCustomer.TextVisible = False
        '
        'lcibtnNewCustomer
        '
        Me.lcibtnNewCustomer.Control = Me.btnNewCustomer
        Me.lcibtnNewCustomer.CustomizationFormText = "lcibtnNewCustomer"
        Me.lcibtnNewCustomer.Location = New System.Drawing.Point(387, 462)
        Me.lcibtnNewCustomer.MaxSize = New System.Drawing.Size(193, 44)
        Me.lcibtnNewCustomer.MinSize = New System.Drawing.Size(193, 44)
        Me.lcibtnNewCustomer.Name = "lcibtnNewCustomer"
        Me.lcibtnNewCustomer.Size = New System.Drawing.Size(193, 45)
        Me.lcibtnNewCustomer.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lcibtnNewCustomer.Text = "lcibtnNewCustomer"
        Me.lcibtnNewCustomer.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.lcibtnNewCustomer.TextSize = New System.Drawing.Size(0, 0)
        Me.lcibtnNewCustomer.TextToControlDistance = 0
        Me.lcibtnNewCustomer.TextVisible = False
        Me.lcibtnNewCustomer.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'lcibtnClose
        '
        Me.lcibtnClose.Control = Me.btnClose
        Me.lcibtnClose.CustomizationFormText = "lcibtnClose"
        Me.lcibtnClose.Location = New System.Drawing.Point(580, 462)
        Me.lcibtnClose.MaxSize = New System.Drawing.Size(184, 45)
        Me.lcibtnClose.MinSize = New System.Drawing.Size(184, 45)
        Me.lcibtnClose.Name = "lcibtnClose"
        Me.lcibtnClose.ShowInCustomizationForm = False
        Me.lcibtnClose.Size = New System.Drawing.Size(184, 45)
        Me.lcibtnClose.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lcibtnClose.Spacing = New DevExpress.XtraLayout.Utils.Padding(0, 5, 0, 0)
        Me.lcibtnClose.Text = "lcibtnClose"
        Me.lcibtnClose.TextSize = New System.Drawing.Size(0, 0)
        Me.lcibtnClose.TextToControlDistance = 0
        Me.lcibtnClose.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.CustomizationFormText = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(129, 462)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.ShowInCustomizationForm = False
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(53, 45)
        Me.EmptySpaceItem1.Text = "EmptySpaceItem1"
        Me.EmptySpaceItem1.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'CustomerSearch
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 527)
        Me.Controls.Add(Me.LayoutControl1)
        Me.KeyPreview = True
        Me.LookAndFeel.SkinName = "Dashboard Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "CustomerSearch"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Customer Search"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.grdFindCustomer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemcheckEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFindCustomer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciFindCustomer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcigrdFindCustomer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcitxtFindCustomer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcibtnSearch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcibtnRecent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcibtnHelp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcibtnRoute, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcibtnSelectCustomer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcibtnNewCustomer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcibtnClose, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblFindCustomer As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtFindCustomer As DevExpress.XtraEditors.TextEdit
    Friend WithEvents grdFindCustomer As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemcheckEdit As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnSearch As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnRoute As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnRecent As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnHelp As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents lciFindCustomer As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lcigrdFindCustomer As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lcitxtFindCustomer As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lcibtnSearch As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lcibtnRecent As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lcibtnHelp As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lcibtnRoute As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents btnNewCustomer As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSelectCustomer As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lcibtnSelectCustomer As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lcibtnNewCustomer As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lcibtnClose As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem

End Class
