<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Menu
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Menu))
        Me.btnDisplayFiles = New DevExpress.XtraEditors.SimpleButton
        Me.btnSetup = New DevExpress.XtraEditors.SimpleButton
        Me.btnFileTransfer = New DevExpress.XtraEditors.SimpleButton
        Me.btnEndOfDay = New DevExpress.XtraEditors.SimpleButton
        Me.btnExitEnergyTrac = New DevExpress.XtraEditors.SimpleButton
        Me.btnLoadFuel = New DevExpress.XtraEditors.SimpleButton
        Me.btnInvoicing = New DevExpress.XtraEditors.SimpleButton
        Me.btnBeginDay = New DevExpress.XtraEditors.SimpleButton
        Me.lblHeader = New DevExpress.XtraEditors.LabelControl
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar3 = New DevExpress.XtraBars.Bar
        Me.lblVersion = New DevExpress.XtraBars.BarStaticItem
        Me.lblCopyright = New DevExpress.XtraBars.BarStaticItem
        Me.Bar1 = New DevExpress.XtraBars.Bar
        Me.btnTransfers = New DevExpress.XtraBars.BarLargeButtonItem
        Me.btnPayment = New DevExpress.XtraBars.BarLargeButtonItem
        Me.btnTickets = New DevExpress.XtraBars.BarLargeButtonItem
        Me.btnLoadTruck = New DevExpress.XtraBars.BarLargeButtonItem
        Me.btnCustomer = New DevExpress.XtraBars.BarLargeButtonItem
        Me.btnRoutes = New DevExpress.XtraBars.BarLargeButtonItem
        Me.btnExit = New DevExpress.XtraBars.BarLargeButtonItem
        Me.btnAbout = New DevExpress.XtraBars.BarLargeButtonItem
        Me.btnHelp = New DevExpress.XtraBars.BarLargeButtonItem
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl
        Me.BarStaticItem2 = New DevExpress.XtraBars.BarStaticItem
        Me.lblCompany = New DevExpress.XtraEditors.LabelControl
        Me.lblTime = New DevExpress.XtraEditors.LabelControl
        Me.lblDate = New DevExpress.XtraEditors.LabelControl
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.MSComm1 = New AxMSCommLib.AxMSComm
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MSComm1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnDisplayFiles
        '
        Me.btnDisplayFiles.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.btnDisplayFiles.Appearance.Options.UseFont = True
        Me.btnDisplayFiles.Appearance.Options.UseTextOptions = True
        Me.btnDisplayFiles.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnDisplayFiles.Image = My.Resources.Resources.Save
        Me.btnDisplayFiles.Location = New System.Drawing.Point(403, 335)
        Me.btnDisplayFiles.LookAndFeel.SkinName = "Office Silver"
        Me.btnDisplayFiles.Name = "btnDisplayFiles"
        Me.btnDisplayFiles.Size = New System.Drawing.Size(360, 57)
        Me.btnDisplayFiles.TabIndex = 7
        Me.btnDisplayFiles.TabStop = False
        Me.btnDisplayFiles.Text = "  Display Files"
        '
        'btnSetup
        '
        Me.btnSetup.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.btnSetup.Appearance.Options.UseFont = True
        Me.btnSetup.Appearance.Options.UseTextOptions = True
        Me.btnSetup.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnSetup.Image = My.Resources.Resources.Setup
        Me.btnSetup.Location = New System.Drawing.Point(403, 185)
        Me.btnSetup.LookAndFeel.SkinName = "Office Silver"
        Me.btnSetup.Name = "btnSetup"
        Me.btnSetup.Size = New System.Drawing.Size(360, 57)
        Me.btnSetup.TabIndex = 5
        Me.btnSetup.TabStop = False
        Me.btnSetup.Text = "  Setup && Utilities"
        '
        'btnFileTransfer
        '
        Me.btnFileTransfer.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.btnFileTransfer.Appearance.Options.UseFont = True
        Me.btnFileTransfer.Appearance.Options.UseTextOptions = True
        Me.btnFileTransfer.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnFileTransfer.Image = My.Resources.Resources.FileTransfer
        Me.btnFileTransfer.Location = New System.Drawing.Point(403, 260)
        Me.btnFileTransfer.LookAndFeel.SkinName = "Office Silver"
        Me.btnFileTransfer.Name = "btnFileTransfer"
        Me.btnFileTransfer.Size = New System.Drawing.Size(360, 57)
        Me.btnFileTransfer.TabIndex = 6
        Me.btnFileTransfer.TabStop = False
        Me.btnFileTransfer.Text = "  File Transfer"
        '
        'btnEndOfDay
        '
        Me.btnEndOfDay.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.btnEndOfDay.Appearance.Options.UseFont = True
        Me.btnEndOfDay.Appearance.Options.UseTextOptions = True
        Me.btnEndOfDay.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnEndOfDay.Image = My.Resources.Resources.EndOfDay
        Me.btnEndOfDay.Location = New System.Drawing.Point(23, 410)
        Me.btnEndOfDay.LookAndFeel.SkinName = "Office Silver"
        Me.btnEndOfDay.Name = "btnEndOfDay"
        Me.btnEndOfDay.Size = New System.Drawing.Size(360, 57)
        Me.btnEndOfDay.TabIndex = 4
        Me.btnEndOfDay.TabStop = False
        Me.btnEndOfDay.Text = "  End of Day Procedures"
        '
        'btnExitEnergyTrac
        '
        Me.btnExitEnergyTrac.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.btnExitEnergyTrac.Appearance.Options.UseFont = True
        Me.btnExitEnergyTrac.Appearance.Options.UseTextOptions = True
        Me.btnExitEnergyTrac.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnExitEnergyTrac.Image = My.Resources.Resources.Close
        Me.btnExitEnergyTrac.Location = New System.Drawing.Point(403, 410)
        Me.btnExitEnergyTrac.LookAndFeel.SkinName = "Office Silver"
        Me.btnExitEnergyTrac.Name = "btnExitEnergyTrac"
        Me.btnExitEnergyTrac.Size = New System.Drawing.Size(360, 57)
        Me.btnExitEnergyTrac.TabIndex = 8
        Me.btnExitEnergyTrac.TabStop = False
        Me.btnExitEnergyTrac.Text = "  Exit Energy Trac"
        '
        'btnLoadFuel
        '
        Me.btnLoadFuel.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.btnLoadFuel.Appearance.Options.UseFont = True
        Me.btnLoadFuel.Appearance.Options.UseTextOptions = True
        Me.btnLoadFuel.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnLoadFuel.Image = My.Resources.Resources.Load
        Me.btnLoadFuel.Location = New System.Drawing.Point(23, 335)
        Me.btnLoadFuel.LookAndFeel.SkinName = "Office Silver"
        Me.btnLoadFuel.Name = "btnLoadFuel"
        Me.btnLoadFuel.Size = New System.Drawing.Size(360, 57)
        Me.btnLoadFuel.TabIndex = 3
        Me.btnLoadFuel.TabStop = False
        Me.btnLoadFuel.Text = "  Load Fuel && Bulk Plant Operations"
        '
        'btnInvoicing
        '
        Me.btnInvoicing.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.btnInvoicing.Appearance.Options.UseFont = True
        Me.btnInvoicing.Appearance.Options.UseTextOptions = True
        Me.btnInvoicing.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnInvoicing.Image = My.Resources.Resources.Invoicing
        Me.btnInvoicing.Location = New System.Drawing.Point(23, 260)
        Me.btnInvoicing.LookAndFeel.SkinName = "Office Silver"
        Me.btnInvoicing.Name = "btnInvoicing"
        Me.btnInvoicing.Size = New System.Drawing.Size(360, 57)
        Me.btnInvoicing.TabIndex = 2
        Me.btnInvoicing.TabStop = False
        Me.btnInvoicing.Text = "  Invoicing, Receipt && Transfer Options"
        '
        'btnBeginDay
        '
        Me.btnBeginDay.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.btnBeginDay.Appearance.Options.UseFont = True
        Me.btnBeginDay.Appearance.Options.UseTextOptions = True
        Me.btnBeginDay.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnBeginDay.Image = My.Resources.Resources.BeginDay
        Me.btnBeginDay.Location = New System.Drawing.Point(23, 185)
        Me.btnBeginDay.LookAndFeel.SkinName = "Office Silver"
        Me.btnBeginDay.Name = "btnBeginDay"
        Me.btnBeginDay.Size = New System.Drawing.Size(360, 57)
        Me.btnBeginDay.TabIndex = 1
        Me.btnBeginDay.TabStop = False
        Me.btnBeginDay.Text = "  Begin Day Procedure && Route Selection"
        '
        'lblHeader
        '
        Me.lblHeader.Appearance.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.lblHeader.Location = New System.Drawing.Point(234, 105)
        Me.lblHeader.Name = "lblHeader"
        Me.lblHeader.Size = New System.Drawing.Size(333, 25)
        Me.lblHeader.TabIndex = 8
        Me.lblHeader.Text = "Energy Trac Billing && Route System"
        '
        'BarManager1
        '
        Me.BarManager1.AllowCustomization = False
        Me.BarManager1.AllowQuickCustomization = False
        Me.BarManager1.AllowShowToolbarsPopup = False
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar3, Me.Bar1})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnTransfers, Me.btnPayment, Me.btnTickets, Me.btnLoadTruck, Me.btnCustomer, Me.btnRoutes, Me.lblVersion, Me.BarStaticItem2, Me.lblCopyright, Me.btnExit, Me.btnAbout, Me.btnHelp})
        Me.BarManager1.MaxItemId = 13
        Me.BarManager1.StatusBar = Me.Bar3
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
        Me.lblVersion.Id = 7
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'lblCopyright
        '
        Me.lblCopyright.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.lblCopyright.Border = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblCopyright.Caption = "© Northwind Traders, a Contoso company"
        Me.lblCopyright.Id = 9
        Me.lblCopyright.Name = "lblCopyright"
        Me.lblCopyright.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'Bar1
        '
        Me.Bar1.BarItemHorzIndent = 10
        Me.Bar1.BarItemVertIndent = 5
        Me.Bar1.BarName = "Main menu2"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnTransfers, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnPayment, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnTickets, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnLoadTruck, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnCustomer, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnRoutes, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnExit, "", True, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnAbout, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(Me.btnHelp)})
        Me.Bar1.OptionsBar.AllowQuickCustomization = False
        Me.Bar1.OptionsBar.DrawDragBorder = False
        Me.Bar1.OptionsBar.UseWholeRow = True
        Me.Bar1.Text = "Main menu"
        '
        'btnTransfers
        '
        Me.btnTransfers.Caption = "Transfers"
        Me.btnTransfers.Id = 0
        Me.btnTransfers.LargeGlyph = My.Resources.Resources.Transfers
        Me.btnTransfers.Name = "btnTransfers"
        '
        'btnPayment
        '
        Me.btnPayment.Caption = "Payment"
        Me.btnPayment.Id = 1
        Me.btnPayment.LargeGlyph = My.Resources.Resources.Payment
        Me.btnPayment.Name = "btnPayment"
        '
        'btnTickets
        '
        Me.btnTickets.Caption = "Tickets"
        Me.btnTickets.Id = 2
        Me.btnTickets.LargeGlyph = My.Resources.Resources.Tickets
        Me.btnTickets.Name = "btnTickets"
        '
        'btnLoadTruck
        '
        Me.btnLoadTruck.Caption = "Load Truck"
        Me.btnLoadTruck.Id = 3
        Me.btnLoadTruck.LargeGlyph = My.Resources.Resources.LoadTruck
        Me.btnLoadTruck.Name = "btnLoadTruck"
        '
        'btnCustomer
        '
        Me.btnCustomer.Caption = "Customer"
        Me.btnCustomer.Id = 4
        Me.btnCustomer.LargeGlyph = My.Resources.Resources.Customers
        Me.btnCustomer.Name = "btnCustomer"
        '
        'btnRoutes
        '
        Me.btnRoutes.Caption = "Routes"
        Me.btnRoutes.Id = 5
        Me.btnRoutes.LargeGlyph = My.Resources.Resources.Routes
        Me.btnRoutes.Name = "btnRoutes"
        '
        'btnExit
        '
        Me.btnExit.Caption = "Exit"
        Me.btnExit.Id = 10
        Me.btnExit.LargeGlyph = My.Resources.Resources.Close
        Me.btnExit.Name = "btnExit"
        '
        'btnAbout
        '
        Me.btnAbout.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.btnAbout.Caption = "About"
        Me.btnAbout.Id = 11
        Me.btnAbout.LargeGlyph = My.Resources.Resources.About
        Me.btnAbout.Name = "btnAbout"
        '
        'btnHelp
        '
        Me.btnHelp.Glyph = My.Resources.Resources.Help
        Me.btnHelp.Id = 12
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
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 505)
        Me.barDockControlBottom.Size = New System.Drawing.Size(784, 22)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 65)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 440)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(784, 65)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 440)
        '
        'BarStaticItem2
        '
        Me.BarStaticItem2.Caption = "BarStaticItem2"
        Me.BarStaticItem2.Id = 8
        Me.BarStaticItem2.Name = "BarStaticItem2"
        Me.BarStaticItem2.TextAlignment = System.Drawing.StringAlignment.Near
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
        Me.lblCompany.TabIndex = 19
        Me.lblCompany.Text = "Company Name"
        '
        'lblTime
        '
        Me.lblTime.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.lblTime.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblTime.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblTime.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblTime.Location = New System.Drawing.Point(653, 105)
        Me.lblTime.Name = "lblTime"
        Me.lblTime.Size = New System.Drawing.Size(110, 23)
        Me.lblTime.TabIndex = 37
        Me.lblTime.Text = "10:15 AM"
        '
        'lblDate
        '
        Me.lblDate.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.lblDate.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblDate.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblDate.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblDate.Location = New System.Drawing.Point(23, 105)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Size = New System.Drawing.Size(124, 23)
        Me.lblDate.TabIndex = 36
        Me.lblDate.Text = "06/01/2011"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'MSComm1
        '
        Me.MSComm1.Enabled = True
        Me.MSComm1.Location = New System.Drawing.Point(373, 244)
        Me.MSComm1.Name = "MSComm1"
        Me.MSComm1.OcxState = CType(resources.GetObject("MSComm1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.MSComm1.Size = New System.Drawing.Size(38, 38)
        Me.MSComm1.TabIndex = 92
        '
        'Menu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 527)
        Me.Controls.Add(Me.MSComm1)
        Me.Controls.Add(Me.lblTime)
        Me.Controls.Add(Me.lblDate)
        Me.Controls.Add(Me.lblCompany)
        Me.Controls.Add(Me.lblHeader)
        Me.Controls.Add(Me.btnDisplayFiles)
        Me.Controls.Add(Me.btnSetup)
        Me.Controls.Add(Me.btnFileTransfer)
        Me.Controls.Add(Me.btnEndOfDay)
        Me.Controls.Add(Me.btnExitEnergyTrac)
        Me.Controls.Add(Me.btnLoadFuel)
        Me.Controls.Add(Me.btnInvoicing)
        Me.Controls.Add(Me.btnBeginDay)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.KeyPreview = True
        Me.LookAndFeel.SkinName = "Dashboard Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "Menu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Main Menu"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MSComm1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnBeginDay As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnInvoicing As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnLoadFuel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnExitEnergyTrac As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnEndOfDay As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnFileTransfer As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSetup As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnDisplayFiles As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblHeader As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents btnTransfers As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnPayment As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnTickets As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnLoadTruck As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnCustomer As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnRoutes As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents lblVersion As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarStaticItem2 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents lblCopyright As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents btnExit As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnAbout As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents lblCompany As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblTime As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents btnHelp As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents MSComm1 As AxMSCommLib.AxMSComm
End Class
