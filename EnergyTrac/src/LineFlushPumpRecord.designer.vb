<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LineFlushPumpRecord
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
        Me.components = New System.ComponentModel.Container
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar
        Me.btnSave = New DevExpress.XtraBars.BarLargeButtonItem
        Me.btnUndo = New DevExpress.XtraBars.BarLargeButtonItem
        Me.btnPrint = New DevExpress.XtraBars.BarLargeButtonItem
        Me.btnAdd = New DevExpress.XtraBars.BarLargeButtonItem
        Me.btnEdit = New DevExpress.XtraBars.BarLargeButtonItem
        Me.btnClose = New DevExpress.XtraBars.BarLargeButtonItem
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl
        Me.lblComment = New DevExpress.XtraEditors.LabelControl
        Me.txtComment = New DevExpress.XtraEditors.TextEdit
        Me.txtQuantity = New DevExpress.XtraEditors.TextEdit
        Me.lblQuantity = New DevExpress.XtraEditors.LabelControl
        Me.grdItemList = New DevExpress.XtraGrid.GridControl
        Me.grvItemList = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.col1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.col2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.col3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.col4 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.txtDescription = New DevExpress.XtraEditors.TextEdit
        Me.lblDescription = New DevExpress.XtraEditors.LabelControl
        Me.txtItem = New DevExpress.XtraEditors.TextEdit
        Me.lblItem = New DevExpress.XtraEditors.LabelControl
        Me.txtLine = New DevExpress.XtraEditors.TextEdit
        Me.lblLine = New DevExpress.XtraEditors.LabelControl
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtComment.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtQuantity.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdItemList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grvItemList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDescription.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtItem.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLine.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnClose, Me.btnSave, Me.btnUndo, Me.btnPrint, Me.btnAdd, Me.btnEdit})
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
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnSave, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnUndo), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnPrint, "", True, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnAdd, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnEdit, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(Me.btnClose, True)})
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
        'btnPrint
        '
        Me.btnPrint.Caption = "Print"
        Me.btnPrint.Description = "Print"
        Me.btnPrint.Glyph = My.Resources.Resources.Print
        Me.btnPrint.Id = 6
        Me.btnPrint.Name = "btnPrint"
        '
        'btnAdd
        '
        Me.btnAdd.Caption = "Add"
        Me.btnAdd.Glyph = My.Resources.Resources.Add
        Me.btnAdd.Id = 7
        Me.btnAdd.Name = "btnAdd"
        '
        'btnEdit
        '
        Me.btnEdit.Caption = "Edit"
        Me.btnEdit.Glyph = My.Resources.Resources.Edit
        Me.btnEdit.Id = 8
        Me.btnEdit.Name = "btnEdit"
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
        'lblComment
        '
        Me.lblComment.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.lblComment.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblComment.Location = New System.Drawing.Point(261, 131)
        Me.lblComment.Name = "lblComment"
        Me.lblComment.Size = New System.Drawing.Size(80, 23)
        Me.lblComment.TabIndex = 41
        Me.lblComment.Text = "Comment"
        '
        'txtComment
        '
        Me.txtComment.EditValue = "Sample"
        Me.txtComment.Location = New System.Drawing.Point(361, 128)
        Me.txtComment.MenuManager = Me.BarManager1
        Me.txtComment.Name = "txtComment"
        Me.txtComment.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.txtComment.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtComment.Properties.Appearance.Options.UseFont = True
        Me.txtComment.Properties.Appearance.Options.UseForeColor = True
        Me.txtComment.Properties.AutoHeight = False
        Me.txtComment.Size = New System.Drawing.Size(406, 30)
        Me.txtComment.TabIndex = 4
        '
        'txtQuantity
        '
        Me.txtQuantity.EditValue = "1"
        Me.txtQuantity.Location = New System.Drawing.Point(193, 128)
        Me.txtQuantity.MenuManager = Me.BarManager1
        Me.txtQuantity.Name = "txtQuantity"
        Me.txtQuantity.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.txtQuantity.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtQuantity.Properties.Appearance.Options.UseFont = True
        Me.txtQuantity.Properties.Appearance.Options.UseForeColor = True
        Me.txtQuantity.Properties.Appearance.Options.UseTextOptions = True
        Me.txtQuantity.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtQuantity.Properties.AutoHeight = False
        Me.txtQuantity.Size = New System.Drawing.Size(62, 30)
        Me.txtQuantity.TabIndex = 3
        '
        'lblQuantity
        '
        Me.lblQuantity.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.lblQuantity.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblQuantity.Location = New System.Drawing.Point(117, 131)
        Me.lblQuantity.Name = "lblQuantity"
        Me.lblQuantity.Size = New System.Drawing.Size(70, 23)
        Me.lblQuantity.TabIndex = 51
        Me.lblQuantity.Text = "Quantity"
        '
        'grdItemList
        '
        Me.grdItemList.Location = New System.Drawing.Point(12, 176)
        Me.grdItemList.MainView = Me.grvItemList
        Me.grdItemList.MenuManager = Me.BarManager1
        Me.grdItemList.Name = "grdItemList"
        Me.grdItemList.Size = New System.Drawing.Size(757, 339)
        Me.grdItemList.TabIndex = 5
        Me.grdItemList.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grvItemList})
        '
        'grvItemList
        '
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
        '
        'col1
        '
        Me.col1.Caption = "Line"
        Me.col1.FieldName = "Key"
        Me.col1.Name = "col1"
        Me.col1.Visible = True
        Me.col1.VisibleIndex = 0
        Me.col1.Width = 45
        '
        'col2
        '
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
        '
        'col3
        '
        Me.col3.Caption = "Description"
        Me.col3.FieldName = "ItemDesc"
        Me.col3.Name = "col3"
        Me.col3.Visible = True
        Me.col3.VisibleIndex = 2
        Me.col3.Width = 375
        '
        'col4
        '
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
        '
        'txtDescription
        '
        Me.txtDescription.EditValue = ""
        Me.txtDescription.Location = New System.Drawing.Point(361, 82)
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
        Me.txtDescription.Size = New System.Drawing.Size(406, 30)
        Me.txtDescription.TabIndex = 1
        '
        'lblDescription
        '
        Me.lblDescription.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.lblDescription.Location = New System.Drawing.Point(261, 85)
        Me.lblDescription.Name = "lblDescription"
        Me.lblDescription.Size = New System.Drawing.Size(93, 23)
        Me.lblDescription.TabIndex = 119
        Me.lblDescription.Text = "Description"
        '
        'txtItem
        '
        Me.txtItem.EditValue = ""
        Me.txtItem.Location = New System.Drawing.Point(58, 82)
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
        Me.txtItem.Size = New System.Drawing.Size(197, 30)
        Me.txtItem.TabIndex = 0
        '
        'lblItem
        '
        Me.lblItem.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.lblItem.Location = New System.Drawing.Point(13, 85)
        Me.lblItem.Name = "lblItem"
        Me.lblItem.Size = New System.Drawing.Size(39, 23)
        Me.lblItem.TabIndex = 118
        Me.lblItem.Text = "Item"
        '
        'txtLine
        '
        Me.txtLine.EditValue = "1"
        Me.txtLine.Location = New System.Drawing.Point(58, 128)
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
        Me.txtLine.Size = New System.Drawing.Size(41, 30)
        Me.txtLine.TabIndex = 2
        '
        'lblLine
        '
        Me.lblLine.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.lblLine.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblLine.Location = New System.Drawing.Point(12, 131)
        Me.lblLine.Name = "lblLine"
        Me.lblLine.Size = New System.Drawing.Size(34, 23)
        Me.lblLine.TabIndex = 121
        Me.lblLine.Text = "Line"
        '
        'LineFlushPumpRecord
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 527)
        Me.Controls.Add(Me.txtLine)
        Me.Controls.Add(Me.lblLine)
        Me.Controls.Add(Me.txtDescription)
        Me.Controls.Add(Me.lblDescription)
        Me.Controls.Add(Me.txtItem)
        Me.Controls.Add(Me.lblItem)
        Me.Controls.Add(Me.grdItemList)
        Me.Controls.Add(Me.txtQuantity)
        Me.Controls.Add(Me.lblQuantity)
        Me.Controls.Add(Me.txtComment)
        Me.Controls.Add(Me.lblComment)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.KeyPreview = True
        Me.LookAndFeel.SkinName = "Dashboard Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "LineFlushPumpRecord"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Line Flush/Pump Around"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtComment.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtQuantity.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdItemList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grvItemList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDescription.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtItem.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLine.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents btnClose As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnSave As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents lblComment As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtComment As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnUndo As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents txtQuantity As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblQuantity As DevExpress.XtraEditors.LabelControl
    Friend WithEvents grdItemList As DevExpress.XtraGrid.GridControl
    Friend WithEvents grvItemList As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents col2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents txtDescription As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblDescription As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtItem As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblItem As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnPrint As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnAdd As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnEdit As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents col1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents txtLine As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblLine As DevExpress.XtraEditors.LabelControl
End Class
