<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MenuInterDepartmentTransfer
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MenuInterDepartmentTransfer))
        Me.lblHeader = New DevExpress.XtraEditors.LabelControl
        Me.btnRecordLineFlushPumpAround = New DevExpress.XtraEditors.SimpleButton
        Me.btnReprintLineFlushTicket = New DevExpress.XtraEditors.SimpleButton
        Me.btnVoidLineFlushTicket = New DevExpress.XtraEditors.SimpleButton
        Me.btnVoidTransferTicket = New DevExpress.XtraEditors.SimpleButton
        Me.btnReprintTransferTicket = New DevExpress.XtraEditors.SimpleButton
        Me.btnWriteTransferTicket = New DevExpress.XtraEditors.SimpleButton
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar
        Me.btnReturn = New DevExpress.XtraBars.BarLargeButtonItem
        Me.btnAbout = New DevExpress.XtraBars.BarLargeButtonItem
        Me.btnHelp = New DevExpress.XtraBars.BarLargeButtonItem
        Me.Bar3 = New DevExpress.XtraBars.Bar
        Me.lblVersion = New DevExpress.XtraBars.BarStaticItem
        Me.lblCopyright = New DevExpress.XtraBars.BarStaticItem
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl
        Me.lblCompany = New DevExpress.XtraEditors.LabelControl
        Me.lblTime = New DevExpress.XtraEditors.LabelControl
        Me.lblDate = New DevExpress.XtraEditors.LabelControl
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblHeader
        '
        Me.lblHeader.Appearance.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.lblHeader.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblHeader.Location = New System.Drawing.Point(209, 105)
        Me.lblHeader.Name = "lblHeader"
        Me.lblHeader.Size = New System.Drawing.Size(366, 25)
        Me.lblHeader.TabIndex = 23
        Me.lblHeader.Text = "Inter-Department Transfer Line / Flush"
        '
        'btnRecordLineFlushPumpAround
        '
        Me.btnRecordLineFlushPumpAround.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.btnRecordLineFlushPumpAround.Appearance.Options.UseFont = True
        Me.btnRecordLineFlushPumpAround.Appearance.Options.UseTextOptions = True
        Me.btnRecordLineFlushPumpAround.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnRecordLineFlushPumpAround.Image = My.Resources.Resources.SystemCheck
        Me.btnRecordLineFlushPumpAround.Location = New System.Drawing.Point(402, 220)
        Me.btnRecordLineFlushPumpAround.LookAndFeel.SkinName = "Office Silver"
        Me.btnRecordLineFlushPumpAround.Name = "btnRecordLineFlushPumpAround"
        Me.btnRecordLineFlushPumpAround.Size = New System.Drawing.Size(365, 57)
        Me.btnRecordLineFlushPumpAround.TabIndex = 3
        Me.btnRecordLineFlushPumpAround.TabStop = False
        Me.btnRecordLineFlushPumpAround.Text = "  Record a Line Flush/Pump Around"
        '
        'btnReprintLineFlushTicket
        '
        Me.btnReprintLineFlushTicket.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.btnReprintLineFlushTicket.Appearance.Options.UseFont = True
        Me.btnReprintLineFlushTicket.Appearance.Options.UseTextOptions = True
        Me.btnReprintLineFlushTicket.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnReprintLineFlushTicket.Image = CType(resources.GetObject("btnReprintLineFlushTicket.Image"), System.Drawing.Image)
        Me.btnReprintLineFlushTicket.Location = New System.Drawing.Point(402, 295)
        Me.btnReprintLineFlushTicket.LookAndFeel.SkinName = "Office Silver"
        Me.btnReprintLineFlushTicket.Name = "btnReprintLineFlushTicket"
        Me.btnReprintLineFlushTicket.Size = New System.Drawing.Size(365, 57)
        Me.btnReprintLineFlushTicket.TabIndex = 4
        Me.btnReprintLineFlushTicket.TabStop = False
        Me.btnReprintLineFlushTicket.Text = "  Re-print Line Flush Ticket"
        '
        'btnVoidLineFlushTicket
        '
        Me.btnVoidLineFlushTicket.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.btnVoidLineFlushTicket.Appearance.Options.UseFont = True
        Me.btnVoidLineFlushTicket.Appearance.Options.UseTextOptions = True
        Me.btnVoidLineFlushTicket.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnVoidLineFlushTicket.Image = My.Resources.Resources.Deselect
        Me.btnVoidLineFlushTicket.Location = New System.Drawing.Point(402, 370)
        Me.btnVoidLineFlushTicket.LookAndFeel.SkinName = "Office Silver"
        Me.btnVoidLineFlushTicket.Name = "btnVoidLineFlushTicket"
        Me.btnVoidLineFlushTicket.Size = New System.Drawing.Size(365, 57)
        Me.btnVoidLineFlushTicket.TabIndex = 5
        Me.btnVoidLineFlushTicket.TabStop = False
        Me.btnVoidLineFlushTicket.Text = "  Void a Line Flush Ticket"
        '
        'btnVoidTransferTicket
        '
        Me.btnVoidTransferTicket.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.btnVoidTransferTicket.Appearance.Options.UseFont = True
        Me.btnVoidTransferTicket.Appearance.Options.UseTextOptions = True
        Me.btnVoidTransferTicket.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnVoidTransferTicket.Image = My.Resources.Resources.Inspection
        Me.btnVoidTransferTicket.Location = New System.Drawing.Point(17, 370)
        Me.btnVoidTransferTicket.LookAndFeel.SkinName = "Office Silver"
        Me.btnVoidTransferTicket.Name = "btnVoidTransferTicket"
        Me.btnVoidTransferTicket.Size = New System.Drawing.Size(365, 57)
        Me.btnVoidTransferTicket.TabIndex = 2
        Me.btnVoidTransferTicket.TabStop = False
        Me.btnVoidTransferTicket.Text = "  Void a Transfer Ticket"
        '
        'btnReprintTransferTicket
        '
        Me.btnReprintTransferTicket.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.btnReprintTransferTicket.Appearance.Options.UseFont = True
        Me.btnReprintTransferTicket.Appearance.Options.UseTextOptions = True
        Me.btnReprintTransferTicket.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnReprintTransferTicket.Image = CType(resources.GetObject("btnReprintTransferTicket.Image"), System.Drawing.Image)
        Me.btnReprintTransferTicket.Location = New System.Drawing.Point(17, 295)
        Me.btnReprintTransferTicket.LookAndFeel.SkinName = "Office Silver"
        Me.btnReprintTransferTicket.Name = "btnReprintTransferTicket"
        Me.btnReprintTransferTicket.Size = New System.Drawing.Size(365, 57)
        Me.btnReprintTransferTicket.TabIndex = 1
        Me.btnReprintTransferTicket.TabStop = False
        Me.btnReprintTransferTicket.Text = "  Re-print a Transfer Ticket"
        '
        'btnWriteTransferTicket
        '
        Me.btnWriteTransferTicket.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.btnWriteTransferTicket.Appearance.Options.UseFont = True
        Me.btnWriteTransferTicket.Appearance.Options.UseTextOptions = True
        Me.btnWriteTransferTicket.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnWriteTransferTicket.Image = My.Resources.Resources.Tickets
        Me.btnWriteTransferTicket.Location = New System.Drawing.Point(17, 220)
        Me.btnWriteTransferTicket.LookAndFeel.SkinName = "Office Silver"
        Me.btnWriteTransferTicket.Name = "btnWriteTransferTicket"
        Me.btnWriteTransferTicket.Size = New System.Drawing.Size(365, 57)
        Me.btnWriteTransferTicket.TabIndex = 0
        Me.btnWriteTransferTicket.TabStop = False
        Me.btnWriteTransferTicket.Tag = "tickettransfer"
        Me.btnWriteTransferTicket.Text = "  Write a Transfer Ticket"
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
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnReturn, Me.btnAbout, Me.lblVersion, Me.lblCopyright, Me.btnHelp})
        Me.BarManager1.MaxItemId = 5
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
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnReturn), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnAbout, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(Me.btnHelp)})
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
        Me.btnHelp.Glyph = My.Resources.Resources.Help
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
        Me.lblCopyright.Caption = "© Example Software, a Sample company"
        Me.lblCopyright.Id = 3
        Me.lblCopyright.Name = "lblCopyright"
        Me.lblCopyright.TextAlignment = System.Drawing.StringAlignment.Near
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
        'lblCompany
        '
        Me.lblCompany.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.lblCompany.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblCompany.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblCompany.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCompany.Location = New System.Drawing.Point(35, 135)
        Me.lblCompany.Name = "lblCompany"
        Me.lblCompany.Size = New System.Drawing.Size(715, 23)
        Me.lblCompany.TabIndex = 35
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
        Me.lblTime.TabIndex = 37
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
        Me.lblDate.TabIndex = 36
        Me.lblDate.Text = "06/01/2011"
        '
        'Timer1
        '
        '
        'MenuInterDepartmentTransfer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 527)
        Me.Controls.Add(Me.lblTime)
        Me.Controls.Add(Me.lblDate)
        Me.Controls.Add(Me.lblCompany)
        Me.Controls.Add(Me.lblHeader)
        Me.Controls.Add(Me.btnRecordLineFlushPumpAround)
        Me.Controls.Add(Me.btnReprintLineFlushTicket)
        Me.Controls.Add(Me.btnVoidLineFlushTicket)
        Me.Controls.Add(Me.btnVoidTransferTicket)
        Me.Controls.Add(Me.btnReprintTransferTicket)
        Me.Controls.Add(Me.btnWriteTransferTicket)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.KeyPreview = True
        Me.LookAndFeel.SkinName = "Dashboard Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "MenuInterDepartmentTransfer"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Inter-Department Transfer Line / Flush"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblHeader As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnRecordLineFlushPumpAround As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnReprintLineFlushTicket As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnVoidLineFlushTicket As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnVoidTransferTicket As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnReprintTransferTicket As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnWriteTransferTicket As DevExpress.XtraEditors.SimpleButton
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
    Friend WithEvents lblCompany As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblTime As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnHelp As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
