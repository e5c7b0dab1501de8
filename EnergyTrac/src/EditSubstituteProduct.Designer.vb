<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EditSubstituteProduct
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
        Me.components = New System.ComponentModel.Container()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.btnClose = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.lblTitle = New DevExpress.XtraEditors.LabelControl()
        Me.btnAddItem = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnDeleteItem = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnAddSaleItem = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnDeleteSaleItem = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.grdSubstitute = New DevExpress.XtraGrid.GridControl()
        Me.grvSubstitute = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colItem = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colItemDesc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.lblSubstitute = New DevExpress.XtraEditors.LabelControl()
        Me.grdSaleItems = New DevExpress.XtraGrid.GridControl()
        Me.grvSaleItems = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colSaleItem = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSaleItemDesc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.lblSaleItems = New DevExpress.XtraEditors.LabelControl()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdSubstitute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grvSubstitute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdSaleItems, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grvSaleItems, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnClose, Me.btnAddItem, Me.btnDeleteItem, Me.btnAddSaleItem, Me.btnDeleteSaleItem})
        Me.BarManager1.MaxItemId = 5
        '
        'Bar1
        '
        Me.Bar1.BarItemHorzIndent = 15
        Me.Bar1.BarItemVertIndent = 5
        Me.Bar1.BarName = "Tools"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnAddItem), New DevExpress.XtraBars.LinkPersistInfo(Me.btnDeleteItem), New DevExpress.XtraBars.LinkPersistInfo(Me.btnAddSaleItem), New DevExpress.XtraBars.LinkPersistInfo(Me.btnDeleteSaleItem), New DevExpress.XtraBars.LinkPersistInfo(Me.btnClose, True)})
        Me.Bar1.OptionsBar.AllowQuickCustomization = False
        Me.Bar1.OptionsBar.DrawDragBorder = False
        Me.Bar1.OptionsBar.UseWholeRow = True
        Me.Bar1.Text = "Tools"
        '
        'btnClose
        '
        Me.btnClose.Caption = "Close"
        Me.btnClose.Id = 0
        Me.btnClose.LargeGlyph = My.Resources.Resources.Close
        Me.btnClose.Name = "btnClose"
        '
        'btnAddItem
        '
        Me.btnAddItem.Caption = "Add Item"
        Me.btnAddItem.Id = 1
        Me.btnAddItem.LargeGlyph = My.Resources.Resources.Add
        Me.btnAddItem.Name = "btnAddItem"
        '
        'btnDeleteItem
        '
        Me.btnDeleteItem.Caption = "Delete Item"
        Me.btnDeleteItem.Id = 2
        Me.btnDeleteItem.LargeGlyph = My.Resources.Resources.Delete
        Me.btnDeleteItem.Name = "btnDeleteItem"
        '
        'btnAddSaleItem
        '
        Me.btnAddSaleItem.Caption = "Add Sale Item"
        Me.btnAddSaleItem.Id = 3
        Me.btnAddSaleItem.LargeGlyph = My.Resources.Resources.Add
        Me.btnAddSaleItem.Name = "btnAddSaleItem"
        '
        'btnDeleteSaleItem
        '
        Me.btnDeleteSaleItem.Caption = "Delete Sale Item"
        Me.btnDeleteSaleItem.Id = 4
        Me.btnDeleteSaleItem.LargeGlyph = My.Resources.Resources.Delete
        Me.btnDeleteSaleItem.Name = "btnDeleteSaleItem"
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
        'lblTitle
        '
        Me.lblTitle.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.lblTitle.Location = New System.Drawing.Point(12, 89)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(300, 23)
        Me.lblTitle.TabIndex = 4
        Me.lblTitle.Text = "Edit Substitute Products"
        '
        'lblSubstitute
        '
        Me.lblSubstitute.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.lblSubstitute.Location = New System.Drawing.Point(12, 124)
        Me.lblSubstitute.Name = "lblSubstitute"
        Me.lblSubstitute.Size = New System.Drawing.Size(374, 19)
        Me.lblSubstitute.Text = "Substitute items"
        '
        'grdSubstitute
        '
        Me.grdSubstitute.Location = New System.Drawing.Point(12, 150)
        Me.grdSubstitute.MainView = Me.grvSubstitute
        Me.grdSubstitute.MenuManager = Me.BarManager1
        Me.grdSubstitute.Name = "grdSubstitute"
        Me.grdSubstitute.Size = New System.Drawing.Size(374, 365)
        Me.grdSubstitute.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grvSubstitute})
        '
        'grvSubstitute
        '
        Me.grvSubstitute.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.grvSubstitute.Appearance.HeaderPanel.Options.UseFont = True
        Me.grvSubstitute.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.grvSubstitute.Appearance.Row.Options.UseFont = True
        Me.grvSubstitute.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colItem, Me.colItemDesc})
        Me.grvSubstitute.GridControl = Me.grdSubstitute
        Me.grvSubstitute.Name = "grvSubstitute"
        Me.grvSubstitute.OptionsView.ShowGroupPanel = False
        Me.grvSubstitute.OptionsView.ShowIndicator = False
        '
        'colItem
        '
        Me.colItem.Caption = "Substitute Item #"
        Me.colItem.FieldName = "item_no"
        Me.colItem.Name = "colItem"
        Me.colItem.OptionsColumn.AllowEdit = False
        Me.colItem.Visible = True
        Me.colItem.VisibleIndex = 0
        Me.colItem.Width = 150
        '
        'colItemDesc
        '
        Me.colItemDesc.Caption = "Product Description"
        Me.colItemDesc.FieldName = "indesc"
        Me.colItemDesc.Name = "colItemDesc"
        Me.colItemDesc.OptionsColumn.AllowEdit = False
        Me.colItemDesc.Visible = True
        Me.colItemDesc.VisibleIndex = 1
        Me.colItemDesc.Width = 220
        '
        'lblSaleItems
        '
        Me.lblSaleItems.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.lblSaleItems.Location = New System.Drawing.Point(398, 124)
        Me.lblSaleItems.Name = "lblSaleItems"
        Me.lblSaleItems.Size = New System.Drawing.Size(374, 19)
        Me.lblSaleItems.Text = "Sold for (sale items)"
        '
        'grdSaleItems
        '
        Me.grdSaleItems.Location = New System.Drawing.Point(398, 150)
        Me.grdSaleItems.MainView = Me.grvSaleItems
        Me.grdSaleItems.MenuManager = Me.BarManager1
        Me.grdSaleItems.Name = "grdSaleItems"
        Me.grdSaleItems.Size = New System.Drawing.Size(374, 365)
        Me.grdSaleItems.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grvSaleItems})
        '
        'grvSaleItems
        '
        Me.grvSaleItems.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.grvSaleItems.Appearance.HeaderPanel.Options.UseFont = True
        Me.grvSaleItems.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.grvSaleItems.Appearance.Row.Options.UseFont = True
        Me.grvSaleItems.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colSaleItem, Me.colSaleItemDesc})
        Me.grvSaleItems.GridControl = Me.grdSaleItems
        Me.grvSaleItems.Name = "grvSaleItems"
        Me.grvSaleItems.OptionsView.ShowGroupPanel = False
        Me.grvSaleItems.OptionsView.ShowIndicator = False
        '
        'colSaleItem
        '
        Me.colSaleItem.Caption = "Sold For Item #"
        Me.colSaleItem.FieldName = "item_no"
        Me.colSaleItem.Name = "colSaleItem"
        Me.colSaleItem.OptionsColumn.AllowEdit = False
        Me.colSaleItem.Visible = True
        Me.colSaleItem.VisibleIndex = 0
        Me.colSaleItem.Width = 150
        '
        'colSaleItemDesc
        '
        Me.colSaleItemDesc.Caption = "Product Description"
        Me.colSaleItemDesc.FieldName = "indesc"
        Me.colSaleItemDesc.Name = "colSaleItemDesc"
        Me.colSaleItemDesc.OptionsColumn.AllowEdit = False
        Me.colSaleItemDesc.Visible = True
        Me.colSaleItemDesc.VisibleIndex = 1
        Me.colSaleItemDesc.Width = 220
        '
        'EditSubstituteProduct
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 527)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.lblSubstitute)
        Me.Controls.Add(Me.grdSubstitute)
        Me.Controls.Add(Me.lblSaleItems)
        Me.Controls.Add(Me.grdSaleItems)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.KeyPreview = True
        LookAndFeel.SkinName = "Dashboard Blue"
        LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "EditSubstituteProduct"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Edit Substitute Products"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdSubstitute, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grvSubstitute, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdSaleItems, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grvSaleItems, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents btnClose As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents lblTitle As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnAddItem As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnDeleteItem As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnAddSaleItem As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnDeleteSaleItem As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents grdSubstitute As DevExpress.XtraGrid.GridControl
    Friend WithEvents grvSubstitute As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colItem As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colItemDesc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lblSubstitute As DevExpress.XtraEditors.LabelControl
    Friend WithEvents grdSaleItems As DevExpress.XtraGrid.GridControl
    Friend WithEvents grvSaleItems As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colSaleItem As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSaleItemDesc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lblSaleItems As DevExpress.XtraEditors.LabelControl
End Class
