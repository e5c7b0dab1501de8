<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MenuFileTransfer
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
        Me.components = New System.ComponentModel.Container()
        Me.lblHeader = New DevExpress.XtraEditors.LabelControl()
        Me.btnRetransmit = New DevExpress.XtraEditors.SimpleButton()
        Me.btnTransmit = New DevExpress.XtraEditors.SimpleButton()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.btnReturn = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnAbout = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnHelp = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.lblVersion = New DevExpress.XtraBars.BarStaticItem()
        Me.lblCopyright = New DevExpress.XtraBars.BarStaticItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.btnReceiveFromOffice = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDeleteLocalFile = New DevExpress.XtraEditors.SimpleButton()
        Me.lblCompany = New DevExpress.XtraEditors.LabelControl()
        Me.lblTime = New DevExpress.XtraEditors.LabelControl()
        Me.lblDate = New DevExpress.XtraEditors.LabelControl()
        Me.btnShowCustomerDetails = New DevExpress.XtraEditors.SimpleButton()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.btnImport = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblHeader
        '
        Me.lblHeader.Appearance.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.lblHeader.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblHeader.Location = New System.Drawing.Point(335, 105)
        Me.lblHeader.Name = "lblHeader"
        Me.lblHeader.Size = New System.Drawing.Size(117, 25)
        Me.lblHeader.TabIndex = 23
        Me.lblHeader.Text = "File Transfer"
        '
        'btnRetransmit
        '
        Me.btnRetransmit.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.btnRetransmit.Appearance.Options.UseFont = True
        Me.btnRetransmit.Appearance.Options.UseTextOptions = True
        Me.btnRetransmit.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnRetransmit.Image = My.Resources.Resources.ReTransmit
        Me.btnRetransmit.Location = New System.Drawing.Point(222, 256)
        Me.btnRetransmit.LookAndFeel.SkinName = "Office Silver"
        Me.btnRetransmit.Name = "btnRetransmit"
        Me.btnRetransmit.Size = New System.Drawing.Size(337, 57)
        Me.btnRetransmit.TabIndex = 1
        Me.btnRetransmit.TabStop = False
        Me.btnRetransmit.Text = "  Re-Transmit to Office"
        '
        'btnTransmit
        '
        Me.btnTransmit.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.btnTransmit.Appearance.Options.UseFont = True
        Me.btnTransmit.Appearance.Options.UseTextOptions = True
        Me.btnTransmit.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnTransmit.Image = My.Resources.Resources.Transmit
        Me.btnTransmit.Location = New System.Drawing.Point(222, 181)
        Me.btnTransmit.LookAndFeel.SkinName = "Office Silver"
        Me.btnTransmit.Name = "btnTransmit"
        Me.btnTransmit.Size = New System.Drawing.Size(337, 57)
        Me.btnTransmit.TabIndex = 0
        Me.btnTransmit.TabStop = False
        Me.btnTransmit.Text = "  Transmit to Office"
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
        Me.btnReturn.LargeGlyph = My.Resources.Resources.ReturnMenu
        Me.btnReturn.Name = "btnReturn"
        '
        'btnAbout
        '
        Me.btnAbout.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.btnAbout.Caption = "About"
        Me.btnAbout.Id = 1
        Me.btnAbout.LargeGlyph = My.Resources.Resources.About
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
        Me.lblCopyright.Caption = "© Example Systems, a Sample Group company"
        Me.lblCopyright.Id = 3
        Me.lblCopyright.Name = "lblCopyright"
        Me.lblCopyright.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(784, 73)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 502)
        Me.barDockControlBottom.Size = New System.Drawing.Size(784, 25)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 73)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 429)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(784, 73)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 429)
        '
        'btnReceiveFromOffice
        '
        Me.btnReceiveFromOffice.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.btnReceiveFromOffice.Appearance.Options.UseFont = True
        Me.btnReceiveFromOffice.Appearance.Options.UseTextOptions = True
        Me.btnReceiveFromOffice.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnReceiveFromOffice.Image = My.Resources.Resources.Receive
        Me.btnReceiveFromOffice.Location = New System.Drawing.Point(222, 331)
        Me.btnReceiveFromOffice.LookAndFeel.SkinName = "Office Silver"
        Me.btnReceiveFromOffice.Name = "btnReceiveFromOffice"
        Me.btnReceiveFromOffice.Size = New System.Drawing.Size(337, 57)
        Me.btnReceiveFromOffice.TabIndex = 2
        Me.btnReceiveFromOffice.TabStop = False
        Me.btnReceiveFromOffice.Text = "  Receive from Office"
        '
        'btnDeleteLocalFile
        '
        Me.btnDeleteLocalFile.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.btnDeleteLocalFile.Appearance.Options.UseFont = True
        Me.btnDeleteLocalFile.Appearance.Options.UseTextOptions = True
        Me.btnDeleteLocalFile.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnDeleteLocalFile.Image = My.Resources.Resources.Delete
        Me.btnDeleteLocalFile.Location = New System.Drawing.Point(222, 404)
        Me.btnDeleteLocalFile.LookAndFeel.SkinName = "Office Silver"
        Me.btnDeleteLocalFile.Name = "btnDeleteLocalFile"
        Me.btnDeleteLocalFile.Size = New System.Drawing.Size(337, 57)
        Me.btnDeleteLocalFile.TabIndex = 35
        Me.btnDeleteLocalFile.TabStop = False
        Me.btnDeleteLocalFile.Text = "  Delete Local Data File"
        '
        'lblCompany
        '
        Me.lblCompany.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.lblCompany.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblCompany.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblCompany.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblCompany.Location = New System.Drawing.Point(35, 135)
        Me.lblCompany.Name = "lblCompany"
        Me.lblCompany.Size = New System.Drawing.Size(715, 23)
        Me.lblCompany.TabIndex = 40
        Me.lblCompany.Text = "Company Name"
        '
        'lblTime
        '
        Me.lblTime.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.lblTime.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblTime.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblTime.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblTime.Location = New System.Drawing.Point(640, 105)
        Me.lblTime.Name = "lblTime"
        Me.lblTime.Size = New System.Drawing.Size(110, 23)
        Me.lblTime.TabIndex = 42
        Me.lblTime.Text = "10:15 AM"
        '
        'lblDate
        '
        Me.lblDate.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.lblDate.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblDate.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblDate.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblDate.Location = New System.Drawing.Point(35, 105)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Size = New System.Drawing.Size(124, 23)
        Me.lblDate.TabIndex = 41
        Me.lblDate.Text = "06/01/2011"
        '
        'btnShowCustomerDetails
        '
        Me.btnShowCustomerDetails.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.btnShowCustomerDetails.Appearance.Options.UseFont = True
        Me.btnShowCustomerDetails.Appearance.Options.UseTextOptions = True
        Me.btnShowCustomerDetails.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnShowCustomerDetails.Image = My.Resources.Resources.Customers1
        Me.btnShowCustomerDetails.Location = New System.Drawing.Point(222, 470)
        Me.btnShowCustomerDetails.LookAndFeel.SkinName = "Office Silver"
        Me.btnShowCustomerDetails.Name = "btnShowCustomerDetails"
        Me.btnShowCustomerDetails.Size = New System.Drawing.Size(337, 29)
        Me.btnShowCustomerDetails.TabIndex = 47
        Me.btnShowCustomerDetails.TabStop = False
        Me.btnShowCustomerDetails.Text = "Show Customer Details"
        Me.btnShowCustomerDetails.Visible = False
        '
        'Timer1
        '
        '
        'btnImport
        '
        Me.btnImport.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.btnImport.Appearance.Options.UseFont = True
        Me.btnImport.Appearance.Options.UseTextOptions = True
        Me.btnImport.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnImport.Image = My.Resources.Resources.Transmit
        Me.btnImport.Location = New System.Drawing.Point(12, 467)
        Me.btnImport.LookAndFeel.SkinName = "Office Silver"
        Me.btnImport.Name = "btnImport"
        Me.btnImport.Size = New System.Drawing.Size(172, 29)
        Me.btnImport.TabIndex = 52
        Me.btnImport.TabStop = False
        Me.btnImport.Text = "Import Data"
        Me.btnImport.Visible = False
        '
        'MenuFileTransfer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 527)
        Me.Controls.Add(Me.btnImport)
        Me.Controls.Add(Me.btnShowCustomerDetails)
        Me.Controls.Add(Me.lblTime)
        Me.Controls.Add(Me.lblDate)
        Me.Controls.Add(Me.lblCompany)
        Me.Controls.Add(Me.btnDeleteLocalFile)
        Me.Controls.Add(Me.lblHeader)
        Me.Controls.Add(Me.btnReceiveFromOffice)
        Me.Controls.Add(Me.btnRetransmit)
        Me.Controls.Add(Me.btnTransmit)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.KeyPreview = True
        Me.LookAndFeel.SkinName = "Dashboard Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "MenuFileTransfer"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "File Transfer"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblHeader As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnRetransmit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnTransmit As DevExpress.XtraEditors.SimpleButton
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
    Friend WithEvents btnDeleteLocalFile As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnReceiveFromOffice As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblCompany As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblTime As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnHelp As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnShowCustomerDetails As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents btnImport As DevExpress.XtraEditors.SimpleButton

End Class
