<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MenuSecuredSetup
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MenuSecuredSetup))
        Me.lblHeader = New DevExpress.XtraEditors.LabelControl()
        Me.btnLCR = New DevExpress.XtraEditors.SimpleButton()
        Me.btnMidcomMatrix = New DevExpress.XtraEditors.SimpleButton()
        Me.btnRestore = New DevExpress.XtraEditors.SimpleButton()
        Me.btnChangePSRConfiguration = New DevExpress.XtraEditors.SimpleButton()
        Me.btnChangeTicketControls = New DevExpress.XtraEditors.SimpleButton()
        Me.btnExportImport = New DevExpress.XtraEditors.SimpleButton()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.btnReturn = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnImportExport = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnAbout = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnHelp = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.lblVersion = New DevExpress.XtraBars.BarStaticItem()
        Me.lblCopyright = New DevExpress.XtraBars.BarStaticItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.btnClearEt = New DevExpress.XtraEditors.SimpleButton()
        Me.btnControlPanal = New DevExpress.XtraEditors.SimpleButton()
        Me.lblCompany = New DevExpress.XtraEditors.LabelControl()
        Me.lblTime = New DevExpress.XtraEditors.LabelControl()
        Me.lblDate = New DevExpress.XtraEditors.LabelControl()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.btnScreenConnect = New DevExpress.XtraBars.BarLargeButtonItem()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblHeader
        '
        Me.lblHeader.Appearance.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.lblHeader.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblHeader.Location = New System.Drawing.Point(281, 103)
        Me.lblHeader.Name = "lblHeader"
        Me.lblHeader.Size = New System.Drawing.Size(263, 25)
        Me.lblHeader.TabIndex = 23
        Me.lblHeader.Text = "Secured Setup && Utilities"
        '
        'btnLCR
        '
        Me.btnLCR.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.btnLCR.Appearance.Options.UseFont = True
        Me.btnLCR.Appearance.Options.UseTextOptions = True
        Me.btnLCR.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnLCR.Image = CType(resources.GetObject("btnLCR.Image"), System.Drawing.Image)
        Me.btnLCR.Location = New System.Drawing.Point(407, 186)
        Me.btnLCR.LookAndFeel.SkinName = "Office Silver"
        Me.btnLCR.Name = "btnLCR"
        Me.btnLCR.Size = New System.Drawing.Size(343, 57)
        Me.btnLCR.TabIndex = 5
        Me.btnLCR.Text = "   LCR EZCommand"
        '
        'btnMidcomMatrix
        '
        Me.btnMidcomMatrix.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.btnMidcomMatrix.Appearance.Options.UseFont = True
        Me.btnMidcomMatrix.Appearance.Options.UseTextOptions = True
        Me.btnMidcomMatrix.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnMidcomMatrix.Image = CType(resources.GetObject("btnMidcomMatrix.Image"), System.Drawing.Image)
        Me.btnMidcomMatrix.Location = New System.Drawing.Point(407, 261)
        Me.btnMidcomMatrix.LookAndFeel.SkinName = "Office Silver"
        Me.btnMidcomMatrix.Name = "btnMidcomMatrix"
        Me.btnMidcomMatrix.Size = New System.Drawing.Size(343, 57)
        Me.btnMidcomMatrix.TabIndex = 6
        Me.btnMidcomMatrix.TabStop = False
        Me.btnMidcomMatrix.Text = "   Mid:Com Matrix"
        '
        'btnRestore
        '
        Me.btnRestore.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.btnRestore.Appearance.Options.UseFont = True
        Me.btnRestore.Appearance.Options.UseTextOptions = True
        Me.btnRestore.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnRestore.Image = Global.Energy_Trac.My.Resources.Resources.Receive3
        Me.btnRestore.Location = New System.Drawing.Point(407, 336)
        Me.btnRestore.LookAndFeel.SkinName = "Office Silver"
        Me.btnRestore.Name = "btnRestore"
        Me.btnRestore.Size = New System.Drawing.Size(343, 57)
        Me.btnRestore.TabIndex = 7
        Me.btnRestore.TabStop = False
        Me.btnRestore.Text = "  Restore Database"
        '
        'btnChangePSRConfiguration
        '
        Me.btnChangePSRConfiguration.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.btnChangePSRConfiguration.Appearance.Options.UseFont = True
        Me.btnChangePSRConfiguration.Appearance.Options.UseTextOptions = True
        Me.btnChangePSRConfiguration.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnChangePSRConfiguration.Image = CType(resources.GetObject("btnChangePSRConfiguration.Image"), System.Drawing.Image)
        Me.btnChangePSRConfiguration.Location = New System.Drawing.Point(35, 261)
        Me.btnChangePSRConfiguration.LookAndFeel.SkinName = "Office Silver"
        Me.btnChangePSRConfiguration.Name = "btnChangePSRConfiguration"
        Me.btnChangePSRConfiguration.Size = New System.Drawing.Size(347, 57)
        Me.btnChangePSRConfiguration.TabIndex = 3
        Me.btnChangePSRConfiguration.TabStop = False
        Me.btnChangePSRConfiguration.Text = "  Change System Controls "
        '
        'btnChangeTicketControls
        '
        Me.btnChangeTicketControls.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.btnChangeTicketControls.Appearance.Options.UseFont = True
        Me.btnChangeTicketControls.Appearance.Options.UseTextOptions = True
        Me.btnChangeTicketControls.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnChangeTicketControls.Image = CType(resources.GetObject("btnChangeTicketControls.Image"), System.Drawing.Image)
        Me.btnChangeTicketControls.Location = New System.Drawing.Point(35, 186)
        Me.btnChangeTicketControls.LookAndFeel.SkinName = "Office Silver"
        Me.btnChangeTicketControls.Name = "btnChangeTicketControls"
        Me.btnChangeTicketControls.Size = New System.Drawing.Size(347, 57)
        Me.btnChangeTicketControls.TabIndex = 2
        Me.btnChangeTicketControls.TabStop = False
        Me.btnChangeTicketControls.Text = "  Change Ticket Controls"
        '
        'btnExportImport
        '
        Me.btnExportImport.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.btnExportImport.Appearance.Options.UseFont = True
        Me.btnExportImport.Appearance.Options.UseTextOptions = True
        Me.btnExportImport.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnExportImport.Image = CType(resources.GetObject("btnExportImport.Image"), System.Drawing.Image)
        Me.btnExportImport.Location = New System.Drawing.Point(35, 336)
        Me.btnExportImport.LookAndFeel.SkinName = "Office Silver"
        Me.btnExportImport.Name = "btnExportImport"
        Me.btnExportImport.Size = New System.Drawing.Size(347, 57)
        Me.btnExportImport.TabIndex = 1
        Me.btnExportImport.TabStop = False
        Me.btnExportImport.Text = "  Import/Export Configuration"
        '
        'BarManager1
        '
        Me.BarManager1.AllowCustomization = False
        Me.BarManager1.AllowQuickCustomization = False
        Me.BarManager1.AllowShowToolbarsPopup = False
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1, Me.Bar3})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnReturn, Me.btnAbout, Me.lblVersion, Me.lblCopyright, Me.btnHelp, Me.btnImportExport, Me.btnScreenConnect})
        Me.BarManager1.MaxItemId = 7
        Me.BarManager1.StatusBar = Me.Bar3
        '
        'Bar1
        '
        Me.Bar1.BarItemHorzIndent = 15
        Me.Bar1.BarItemVertIndent = 5
        Me.Bar1.BarName = "Menu"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnReturn), New DevExpress.XtraBars.LinkPersistInfo(Me.btnImportExport), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnScreenConnect, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnAbout, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(Me.btnHelp)})
        Me.Bar1.OptionsBar.AllowQuickCustomization = False
        Me.Bar1.OptionsBar.DrawDragBorder = False
        Me.Bar1.OptionsBar.UseWholeRow = True
        Me.Bar1.Text = "Tools"
        '
        'btnReturn
        '
        Me.btnReturn.Caption = "Return"
        Me.btnReturn.Id = 0
        Me.btnReturn.LargeGlyph = CType(resources.GetObject("btnReturn.LargeGlyph"), System.Drawing.Image)
        Me.btnReturn.Name = "btnReturn"
        '
        'btnImportExport
        '
        Me.btnImportExport.Caption = "Import/Export"
        Me.btnImportExport.Id = 5
        Me.btnImportExport.LargeGlyph = CType(resources.GetObject("btnImportExport.LargeGlyph"), System.Drawing.Image)
        Me.btnImportExport.Name = "btnImportExport"
        Me.btnImportExport.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'btnAbout
        '
        Me.btnAbout.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.btnAbout.Caption = "About"
        Me.btnAbout.Id = 1
        Me.btnAbout.LargeGlyph = CType(resources.GetObject("btnAbout.LargeGlyph"), System.Drawing.Image)
        Me.btnAbout.Name = "btnAbout"
        '
        'btnHelp
        '
        Me.btnHelp.Glyph = CType(resources.GetObject("btnHelp.Glyph"), System.Drawing.Image)
        Me.btnHelp.Id = 4
        Me.btnHelp.Name = "btnHelp"
        '
        'Bar3
        '
        Me.Bar3.BarName = "Status bar"
        Me.Bar3.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.Bar3.DockCol = 0
        Me.Bar3.DockRow = 0
        Me.Bar3.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.lblVersion), New DevExpress.XtraBars.LinkPersistInfo(Me.lblCopyright)})
        Me.Bar3.OptionsBar.AllowQuickCustomization = False
        Me.Bar3.OptionsBar.DrawDragBorder = False
        Me.Bar3.OptionsBar.UseWholeRow = True
        Me.Bar3.Text = "Status bar"
        '
        'lblVersion
        '
        Me.lblVersion.Border = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblVersion.Caption = "Energy Trac 4.0.1.101206"
        Me.lblVersion.Id = 2
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'lblCopyright
        '
        Me.lblCopyright.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.lblCopyright.Border = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblCopyright.Caption = "© Northwind Traders Ltd."
        Me.lblCopyright.Id = 3
        Me.lblCopyright.Name = "lblCopyright"
        Me.lblCopyright.TextAlignment = System.Drawing.StringAlignment.Near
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
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 504)
        Me.barDockControlBottom.Size = New System.Drawing.Size(784, 23)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 71)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 433)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(784, 71)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 433)
        '
        'btnClearEt
        '
        Me.btnClearEt.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.btnClearEt.Appearance.Options.UseFont = True
        Me.btnClearEt.Appearance.Options.UseTextOptions = True
        Me.btnClearEt.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnClearEt.Image = CType(resources.GetObject("btnClearEt.Image"), System.Drawing.Image)
        Me.btnClearEt.Location = New System.Drawing.Point(407, 411)
        Me.btnClearEt.LookAndFeel.SkinName = "Office Silver"
        Me.btnClearEt.Name = "btnClearEt"
        Me.btnClearEt.Size = New System.Drawing.Size(343, 57)
        Me.btnClearEt.TabIndex = 8
        Me.btnClearEt.TabStop = False
        Me.btnClearEt.Text = "   Clear Test Transaction"
        '
        'btnControlPanal
        '
        Me.btnControlPanal.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.btnControlPanal.Appearance.Options.UseFont = True
        Me.btnControlPanal.Appearance.Options.UseTextOptions = True
        Me.btnControlPanal.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnControlPanal.Image = CType(resources.GetObject("btnControlPanal.Image"), System.Drawing.Image)
        Me.btnControlPanal.Location = New System.Drawing.Point(35, 411)
        Me.btnControlPanal.LookAndFeel.SkinName = "Office Silver"
        Me.btnControlPanal.Name = "btnControlPanal"
        Me.btnControlPanal.Size = New System.Drawing.Size(347, 57)
        Me.btnControlPanal.TabIndex = 4
        Me.btnControlPanal.TabStop = False
        Me.btnControlPanal.Text = "  Control Panel"
        '
        'lblCompany
        '
        Me.lblCompany.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.lblCompany.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblCompany.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblCompany.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCompany.Location = New System.Drawing.Point(35, 135)
        Me.lblCompany.Name = "lblCompany"
        Me.lblCompany.Size = New System.Drawing.Size(715, 23)
        Me.lblCompany.TabIndex = 41
        Me.lblCompany.Text = "Company Name"
        '
        'lblTime
        '
        Me.lblTime.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.lblTime.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblTime.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblTime.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblTime.Location = New System.Drawing.Point(640, 105)
        Me.lblTime.Name = "lblTime"
        Me.lblTime.Size = New System.Drawing.Size(110, 23)
        Me.lblTime.TabIndex = 43
        Me.lblTime.Text = "10:15 AM"
        '
        'lblDate
        '
        Me.lblDate.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.lblDate.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblDate.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblDate.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblDate.Location = New System.Drawing.Point(35, 105)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Size = New System.Drawing.Size(124, 23)
        Me.lblDate.TabIndex = 42
        Me.lblDate.Text = "06/01/2011"
        '
        'btnScreenConnect
        '
        Me.btnScreenConnect.Caption = "ScreenConnect"
        Me.btnScreenConnect.Id = 6
        Me.btnScreenConnect.LargeGlyph = Global.Energy_Trac.My.Resources.Resources.BeginDay
        Me.btnScreenConnect.Name = "btnScreenConnect"
        '
        'MenuSecuredSetup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 527)
        Me.Controls.Add(Me.lblTime)
        Me.Controls.Add(Me.lblDate)
        Me.Controls.Add(Me.lblCompany)
        Me.Controls.Add(Me.btnClearEt)
        Me.Controls.Add(Me.btnControlPanal)
        Me.Controls.Add(Me.lblHeader)
        Me.Controls.Add(Me.btnLCR)
        Me.Controls.Add(Me.btnMidcomMatrix)
        Me.Controls.Add(Me.btnRestore)
        Me.Controls.Add(Me.btnChangePSRConfiguration)
        Me.Controls.Add(Me.btnChangeTicketControls)
        Me.Controls.Add(Me.btnExportImport)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.KeyPreview = True
        Me.LookAndFeel.SkinName = "Dashboard Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "MenuSecuredSetup"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Setup & Utilities"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblHeader As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnLCR As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnMidcomMatrix As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnRestore As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnChangePSRConfiguration As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnChangeTicketControls As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnExportImport As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents btnReturn As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents btnAbout As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents lblVersion As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents lblCopyright As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents btnClearEt As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnControlPanal As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblCompany As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblTime As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnHelp As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnImportExport As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents btnScreenConnect As DevExpress.XtraBars.BarLargeButtonItem

End Class
