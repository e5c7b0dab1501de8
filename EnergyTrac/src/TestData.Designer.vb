<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TestData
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
        Dim GridLevelNode1 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode
        Me.GetSystemSetupPageOneBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ET2000TSDataSet4 = New Energy_Trac.ET2000TSDataSet4
        Me.btnShowCustomer = New DevExpress.XtraEditors.SimpleButton
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar
        Me.btnImport = New DevExpress.XtraBars.BarLargeButtonItem
        Me.btnSave = New DevExpress.XtraBars.BarLargeButtonItem
        Me.btnExport = New DevExpress.XtraBars.BarLargeButtonItem
        Me.btnPrint = New DevExpress.XtraBars.BarLargeButtonItem
        Me.btnClose = New DevExpress.XtraBars.BarLargeButtonItem
        Me.btnHelp = New DevExpress.XtraBars.BarLargeButtonItem
        Me.Bar3 = New DevExpress.XtraBars.Bar
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl
        Me.GetSystemSetupPageOneTableAdapter = New Energy_Trac.ET2000TSDataSet4TableAdapters.GetSystemSetupPageOneTableAdapter
        Me.grdSystemControl = New DevExpress.XtraGrid.GridControl
        Me.gvSystemControl = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.repchkselect = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        CType(Me.GetSystemSetupPageOneBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ET2000TSDataSet4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdSystemControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvSystemControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.repchkselect, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GetSystemSetupPageOneBindingSource
        '
        Me.GetSystemSetupPageOneBindingSource.DataMember = "GetSystemSetupPageOne"
        Me.GetSystemSetupPageOneBindingSource.DataSource = Me.ET2000TSDataSet4
        '
        'ET2000TSDataSet4
        '
        Me.ET2000TSDataSet4.DataSetName = "ET2000TSDataSet4"
        Me.ET2000TSDataSet4.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'btnShowCustomer
        '
        Me.btnShowCustomer.Appearance.BackColor = System.Drawing.Color.LightCyan
        Me.btnShowCustomer.Appearance.Options.UseBackColor = True
        Me.btnShowCustomer.Location = New System.Drawing.Point(667, 36)
        Me.btnShowCustomer.Name = "btnShowCustomer"
        Me.btnShowCustomer.Size = New System.Drawing.Size(93, 23)
        Me.btnShowCustomer.TabIndex = 1
        Me.btnShowCustomer.Text = "ShowCustomerDetails"
        Me.btnShowCustomer.Visible = False
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1, Me.Bar3})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnImport, Me.btnExport, Me.btnSave, Me.btnClose, Me.btnHelp, Me.btnPrint})
        Me.BarManager1.MaxItemId = 7
        Me.BarManager1.StatusBar = Me.Bar3
        '
        'Bar1
        '
        Me.Bar1.BarName = "Tools"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnImport), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSave), New DevExpress.XtraBars.LinkPersistInfo(Me.btnExport), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPrint), New DevExpress.XtraBars.LinkPersistInfo(Me.btnClose, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnHelp)})
        Me.Bar1.OptionsBar.AllowQuickCustomization = False
        Me.Bar1.OptionsBar.DrawDragBorder = False
        Me.Bar1.OptionsBar.UseWholeRow = True
        Me.Bar1.Text = "Tools"
        '
        'btnImport
        '
        Me.btnImport.Caption = "Import"
        Me.btnImport.Id = 0
        Me.btnImport.LargeGlyph = My.Resources.Resources.Import
        Me.btnImport.MinSize = New System.Drawing.Size(75, 50)
        Me.btnImport.Name = "btnImport"
        '
        'btnSave
        '
        Me.btnSave.Caption = "Save"
        Me.btnSave.Id = 2
        Me.btnSave.LargeGlyph = My.Resources.Resources.Save
        Me.btnSave.MinSize = New System.Drawing.Size(75, 50)
        Me.btnSave.Name = "btnSave"
        '
        'btnExport
        '
        Me.btnExport.Caption = "Export"
        Me.btnExport.Id = 1
        Me.btnExport.LargeGlyph = My.Resources.Resources.Transfer1
        Me.btnExport.MinSize = New System.Drawing.Size(75, 50)
        Me.btnExport.Name = "btnExport"
        '
        'btnPrint
        '
        Me.btnPrint.Caption = "Print"
        Me.btnPrint.Id = 6
        Me.btnPrint.LargeGlyph = My.Resources.Resources.Print
        Me.btnPrint.MinSize = New System.Drawing.Size(75, 50)
        Me.btnPrint.Name = "btnPrint"
        '
        'btnClose
        '
        Me.btnClose.Caption = "Return"
        Me.btnClose.Id = 3
        Me.btnClose.LargeGlyph = My.Resources.Resources.ReturnMenu
        Me.btnClose.MinSize = New System.Drawing.Size(75, 50)
        Me.btnClose.Name = "btnClose"
        '
        'btnHelp
        '
        Me.btnHelp.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.btnHelp.Id = 5
        Me.btnHelp.LargeGlyph = My.Resources.Resources.Help
        Me.btnHelp.Name = "btnHelp"
        '
        'Bar3
        '
        Me.Bar3.BarName = "Status bar"
        Me.Bar3.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.Bar3.DockCol = 0
        Me.Bar3.DockRow = 0
        Me.Bar3.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.Bar3.OptionsBar.AllowQuickCustomization = False
        Me.Bar3.OptionsBar.DrawDragBorder = False
        Me.Bar3.OptionsBar.UseWholeRow = True
        Me.Bar3.Text = "Status bar"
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
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 504)
        Me.barDockControlBottom.Size = New System.Drawing.Size(784, 23)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 65)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 439)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(784, 65)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 439)
        '
        'GetSystemSetupPageOneTableAdapter
        '
        Me.GetSystemSetupPageOneTableAdapter.ClearBeforeFill = True
        '
        'grdSystemControl
        '
        Me.grdSystemControl.Dock = System.Windows.Forms.DockStyle.Fill
        GridLevelNode1.RelationName = "Level1"
        Me.grdSystemControl.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode1})
        Me.grdSystemControl.Location = New System.Drawing.Point(0, 65)
        Me.grdSystemControl.MainView = Me.gvSystemControl
        Me.grdSystemControl.MenuManager = Me.BarManager1
        Me.grdSystemControl.Name = "grdSystemControl"
        Me.grdSystemControl.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.repchkselect})
        Me.grdSystemControl.Size = New System.Drawing.Size(784, 439)
        Me.grdSystemControl.TabIndex = 6
        Me.grdSystemControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvSystemControl})
        '
        'gvSystemControl
        '
        Me.gvSystemControl.Appearance.FixedLine.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvSystemControl.Appearance.FixedLine.Options.UseFont = True
        Me.gvSystemControl.Appearance.HeaderPanel.BackColor = System.Drawing.Color.LightBlue
        Me.gvSystemControl.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.gvSystemControl.Appearance.HorzLine.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvSystemControl.Appearance.HorzLine.Options.UseFont = True
        Me.gvSystemControl.Appearance.RowSeparator.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvSystemControl.Appearance.RowSeparator.Options.UseFont = True
        Me.gvSystemControl.Appearance.ViewCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvSystemControl.Appearance.ViewCaption.Options.UseFont = True
        Me.gvSystemControl.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.gvSystemControl.GridControl = Me.grdSystemControl
        Me.gvSystemControl.Name = "gvSystemControl"
        Me.gvSystemControl.PaintStyleName = "Style3D"
        '
        'repchkselect
        '
        Me.repchkselect.AutoHeight = False
        Me.repchkselect.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style16
        Me.repchkselect.DisplayValueChecked = "1"
        Me.repchkselect.DisplayValueUnchecked = "0"
        Me.repchkselect.Name = "repchkselect"
        Me.repchkselect.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.repchkselect.NullText = "0"
        Me.repchkselect.PictureChecked = My.Resources.Resources.checkbox4_th1
        Me.repchkselect.PictureUnchecked = My.Resources.Resources.checkbox_unchecked_gray_th1
        '
        'TestData
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 527)
        Me.Controls.Add(Me.grdSystemControl)
        Me.Controls.Add(Me.btnShowCustomer)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.KeyPreview = True
        LookAndFeel.SkinName = "Dashboard Blue"
        LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "TestData"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Driver Configuration"
        CType(Me.GetSystemSetupPageOneBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ET2000TSDataSet4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdSystemControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvSystemControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.repchkselect, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnShowCustomer As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents btnImport As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnExport As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents ET2000TSDataSet4 As Energy_Trac.ET2000TSDataSet4
    Friend WithEvents GetSystemSetupPageOneBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GetSystemSetupPageOneTableAdapter As Energy_Trac.ET2000TSDataSet4TableAdapters.GetSystemSetupPageOneTableAdapter
    Friend WithEvents grdSystemControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvSystemControl As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnSave As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnClose As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnHelp As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnPrint As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents repchkselect As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
End Class
