<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Invoice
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
        Me.btnSave = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnAdd = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnUndo = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnComment = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnDelDoc = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnMeter = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.lblCustomer = New DevExpress.XtraEditors.LabelControl()
        Me.lblItem = New DevExpress.XtraEditors.LabelControl()
        Me.cboItem = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblQuantity = New DevExpress.XtraEditors.LabelControl()
        Me.txtQuantity = New DevExpress.XtraEditors.TextEdit()
        Me.lblNotes = New DevExpress.XtraEditors.LabelControl()
        Me.grdItemList = New DevExpress.XtraGrid.GridControl()
        Me.grvItemList = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colItemID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDescription = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colQuantity = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrice = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLegend = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDiscount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.lblTotals = New DevExpress.XtraEditors.LabelControl()
        CType(Me.grdItemList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grvItemList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnClose, Me.btnSave, Me.btnAdd, Me.btnUndo, Me.btnComment, Me.btnDelDoc, Me.btnMeter})
        Me.BarManager1.MaxItemId = 7
        '
        'Bar1
        '
        Me.Bar1.BarItemHorzIndent = 15
        Me.Bar1.BarItemVertIndent = 5
        Me.Bar1.BarName = "Tools"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnSave), New DevExpress.XtraBars.LinkPersistInfo(Me.btnDelDoc), New DevExpress.XtraBars.LinkPersistInfo(Me.btnAdd), New DevExpress.XtraBars.LinkPersistInfo(Me.btnMeter), New DevExpress.XtraBars.LinkPersistInfo(Me.btnUndo), New DevExpress.XtraBars.LinkPersistInfo(Me.btnComment), New DevExpress.XtraBars.LinkPersistInfo(Me.btnClose)})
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
        'btnSave
        '
        Me.btnSave.Caption = "Save/Print"
        Me.btnSave.Id = 1
        Me.btnSave.LargeGlyph = My.Resources.Resources.Save
        Me.btnSave.Name = "btnSave"
        '
        'btnAdd
        '
        Me.btnAdd.Caption = "Add"
        Me.btnAdd.Glyph = My.Resources.Resources.Add
        Me.btnAdd.Id = 2
        Me.btnAdd.Name = "btnAdd"
        '
        'btnUndo
        '
        Me.btnUndo.Caption = "Undo"
        Me.btnUndo.Id = 3
        Me.btnUndo.LargeGlyph = My.Resources.Resources.Undo
        Me.btnUndo.Name = "btnUndo"
        '
        'btnComment
        '
        Me.btnComment.Caption = "Comment"
        Me.btnComment.Id = 4
        Me.btnComment.Name = "btnComment"
        '
        'btnDelDoc
        '
        Me.btnDelDoc.Caption = "Delivery Document"
        Me.btnDelDoc.Id = 5
        Me.btnDelDoc.Name = "btnDelDoc"
        '
        'btnMeter
        '
        Me.btnMeter.Caption = "Meter"
        Me.btnMeter.Id = 6
        Me.btnMeter.Name = "btnMeter"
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
        Me.lblTitle.Location = New System.Drawing.Point(24, 89)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(300, 23)
        Me.lblTitle.TabIndex = 4
        Me.lblTitle.Text = "Invoice a Customer"
        '
        'lblCustomer
        '
        Me.lblCustomer.Location = New System.Drawing.Point(24, 118)
        Me.lblCustomer.Name = "lblCustomer"
        Me.lblCustomer.Size = New System.Drawing.Size(736, 13)
        Me.lblCustomer.TabIndex = 5
        '
        'lblItem
        '
        Me.lblItem.Location = New System.Drawing.Point(24, 144)
        Me.lblItem.Name = "lblItem"
        Me.lblItem.Size = New System.Drawing.Size(60, 13)
        Me.lblItem.TabIndex = 6
        Me.lblItem.Text = "Item"
        '
        'cboItem
        '
        Me.cboItem.Location = New System.Drawing.Point(90, 141)
        Me.cboItem.Name = "cboItem"
        Me.cboItem.Size = New System.Drawing.Size(300, 20)
        Me.cboItem.TabIndex = 0
        '
        'lblQuantity
        '
        Me.lblQuantity.Location = New System.Drawing.Point(410, 144)
        Me.lblQuantity.Name = "lblQuantity"
        Me.lblQuantity.Size = New System.Drawing.Size(60, 13)
        Me.lblQuantity.TabIndex = 7
        Me.lblQuantity.Text = "Quantity"
        '
        'txtQuantity
        '
        Me.txtQuantity.Location = New System.Drawing.Point(476, 141)
        Me.txtQuantity.Name = "txtQuantity"
        Me.txtQuantity.Size = New System.Drawing.Size(120, 20)
        Me.txtQuantity.TabIndex = 1
        '
        'lblNotes
        '
        Me.lblNotes.Location = New System.Drawing.Point(24, 170)
        Me.lblNotes.Name = "lblNotes"
        Me.lblNotes.Size = New System.Drawing.Size(736, 13)
        Me.lblNotes.TabIndex = 8
        '
        'grdItemList
        '
        Me.grdItemList.Location = New System.Drawing.Point(24, 196)
        Me.grdItemList.MainView = Me.grvItemList
        Me.grdItemList.Name = "grdItemList"
        Me.grdItemList.Size = New System.Drawing.Size(736, 260)
        Me.grdItemList.TabIndex = 3
        Me.grdItemList.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grvItemList})
        '
        'grvItemList
        '
        Me.grvItemList.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colItemID, Me.colDescription, Me.colQuantity, Me.colPrice, Me.colAmount, Me.colLegend, Me.colDiscount})
        Me.grvItemList.GridControl = Me.grdItemList
        Me.grvItemList.Name = "grvItemList"
        Me.grvItemList.OptionsBehavior.Editable = False
        Me.grvItemList.OptionsView.ShowGroupPanel = False
        '
        'colItemID
        '
        Me.colItemID.Caption = "Item Number"
        Me.colItemID.FieldName = "ItemID"
        Me.colItemID.Name = "colItemID"
        Me.colItemID.Visible = True
        Me.colItemID.VisibleIndex = 0
        '
        'colDescription
        '
        Me.colDescription.Caption = "Description"
        Me.colDescription.FieldName = "ItemDesc"
        Me.colDescription.Name = "colDescription"
        Me.colDescription.Visible = True
        Me.colDescription.VisibleIndex = 1
        '
        'colQuantity
        '
        Me.colQuantity.Caption = "Quantity"
        Me.colQuantity.FieldName = "Quantity"
        Me.colQuantity.Name = "colQuantity"
        Me.colQuantity.Visible = True
        Me.colQuantity.VisibleIndex = 2
        '
        'colPrice
        '
        Me.colPrice.Caption = "Price"
        Me.colPrice.FieldName = "UnitPrice"
        Me.colPrice.Name = "colPrice"
        Me.colPrice.Visible = True
        Me.colPrice.VisibleIndex = 3
        '
        'colAmount
        '
        Me.colAmount.Caption = "Amount"
        Me.colAmount.FieldName = "Amount"
        Me.colAmount.Name = "colAmount"
        Me.colAmount.Visible = True
        Me.colAmount.VisibleIndex = 4
        '
        'colLegend
        '
        Me.colLegend.Caption = "Tax"
        Me.colLegend.FieldName = "Legend"
        Me.colLegend.Name = "colLegend"
        Me.colLegend.Visible = True
        Me.colLegend.VisibleIndex = 5
        '
        'colDiscount
        '
        Me.colDiscount.Caption = "Discount"
        Me.colDiscount.FieldName = "DiscountAmount"
        Me.colDiscount.Name = "colDiscount"
        Me.colDiscount.Visible = True
        Me.colDiscount.VisibleIndex = 6
        '
        'lblTotals
        '
        Me.lblTotals.Location = New System.Drawing.Point(24, 466)
        Me.lblTotals.Name = "lblTotals"
        Me.lblTotals.Size = New System.Drawing.Size(736, 40)
        Me.lblTotals.TabIndex = 9
        '
        'Invoice
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 527)
        Me.Controls.Add(Me.lblTotals)
        Me.Controls.Add(Me.grdItemList)
        Me.Controls.Add(Me.lblNotes)
        Me.Controls.Add(Me.txtQuantity)
        Me.Controls.Add(Me.lblQuantity)
        Me.Controls.Add(Me.cboItem)
        Me.Controls.Add(Me.lblItem)
        Me.Controls.Add(Me.lblCustomer)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.KeyPreview = True
        LookAndFeel.SkinName = "Dashboard Blue"
        LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "Invoice"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Invoice a Customer"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdItemList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grvItemList, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents btnSave As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnAdd As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnUndo As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnComment As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents lblCustomer As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblItem As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboItem As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblQuantity As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtQuantity As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblNotes As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnDelDoc As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnMeter As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents grdItemList As DevExpress.XtraGrid.GridControl
    Friend WithEvents grvItemList As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colItemID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDescription As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQuantity As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrice As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLegend As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDiscount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lblTotals As DevExpress.XtraEditors.LabelControl
End Class
