<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MenuCustomerInvoice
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MenuCustomerInvoice))
        Me.lblHeader = New DevExpress.XtraEditors.LabelControl()
        Me.btnVoidDeliveryDocument = New DevExpress.XtraEditors.SimpleButton()
        Me.btnReceivePayment = New DevExpress.XtraEditors.SimpleButton()
        Me.btnReprintReceivePayment = New DevExpress.XtraEditors.SimpleButton()
        Me.btnVoidInvoice = New DevExpress.XtraEditors.SimpleButton()
        Me.btnReprintInvoice = New DevExpress.XtraEditors.SimpleButton()
        Me.btnInvoiceCustomer = New DevExpress.XtraEditors.SimpleButton()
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
        Me.btnVoidReceivePayment = New DevExpress.XtraEditors.SimpleButton()
        Me.btnReprintDeliveryDocument = New DevExpress.XtraEditors.SimpleButton()
        Me.lblCompany = New DevExpress.XtraEditors.LabelControl()
        Me.lblTime = New DevExpress.XtraEditors.LabelControl()
        Me.lblDate = New DevExpress.XtraEditors.LabelControl()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblHeader
        '
        Me.lblHeader.Appearance.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.lblHeader.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblHeader.Location = New System.Drawing.Point(306, 105)
        Me.lblHeader.Name = "lblHeader"
        Me.lblHeader.Size = New System.Drawing.Size(173, 25)
        Me.lblHeader.TabIndex = 23
        Me.lblHeader.Text = "Customer Invoice"
        '
        'btnVoidDeliveryDocument
        '
        Me.btnVoidDeliveryDocument.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.btnVoidDeliveryDocument.Appearance.Options.UseFont = True
        Me.btnVoidDeliveryDocument.Appearance.Options.UseTextOptions = True
        Me.btnVoidDeliveryDocument.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnVoidDeliveryDocument.Image = CType(resources.GetObject("btnVoidDeliveryDocument.Image"), System.Drawing.Image)
        Me.btnVoidDeliveryDocument.Location = New System.Drawing.Point(400, 186)
        Me.btnVoidDeliveryDocument.LookAndFeel.SkinName = "Office Silver"
        Me.btnVoidDeliveryDocument.Name = "btnVoidDeliveryDocument"
        Me.btnVoidDeliveryDocument.Size = New System.Drawing.Size(350, 57)
        Me.btnVoidDeliveryDocument.TabIndex = 5
        Me.btnVoidDeliveryDocument.TabStop = False
        Me.btnVoidDeliveryDocument.Text = "  Void a Delivery Document"
        '
        'btnReceivePayment
        '
        Me.btnReceivePayment.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.btnReceivePayment.Appearance.Options.UseFont = True
        Me.btnReceivePayment.Appearance.Options.UseTextOptions = True
        Me.btnReceivePayment.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnReceivePayment.Image = CType(resources.GetObject("btnReceivePayment.Image"), System.Drawing.Image)
        Me.btnReceivePayment.Location = New System.Drawing.Point(400, 261)
        Me.btnReceivePayment.LookAndFeel.SkinName = "Office Silver"
        Me.btnReceivePayment.Name = "btnReceivePayment"
        Me.btnReceivePayment.Size = New System.Drawing.Size(350, 57)
        Me.btnReceivePayment.TabIndex = 6
        Me.btnReceivePayment.TabStop = False
        Me.btnReceivePayment.Text = "  Receive Payment on Account"
        '
        'btnReprintReceivePayment
        '
        Me.btnReprintReceivePayment.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.btnReprintReceivePayment.Appearance.Options.UseFont = True
        Me.btnReprintReceivePayment.Appearance.Options.UseTextOptions = True
        Me.btnReprintReceivePayment.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnReprintReceivePayment.Image = CType(resources.GetObject("btnReprintReceivePayment.Image"), System.Drawing.Image)
        Me.btnReprintReceivePayment.Location = New System.Drawing.Point(400, 336)
        Me.btnReprintReceivePayment.LookAndFeel.SkinName = "Office Silver"
        Me.btnReprintReceivePayment.Name = "btnReprintReceivePayment"
        Me.btnReprintReceivePayment.Size = New System.Drawing.Size(350, 57)
        Me.btnReprintReceivePayment.TabIndex = 7
        Me.btnReprintReceivePayment.TabStop = False
        Me.btnReprintReceivePayment.Text = "  Re-print a Receipt of Payment"
        '
        'btnVoidInvoice
        '
        Me.btnVoidInvoice.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.btnVoidInvoice.Appearance.Options.UseFont = True
        Me.btnVoidInvoice.Appearance.Options.UseTextOptions = True
        Me.btnVoidInvoice.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnVoidInvoice.Image = CType(resources.GetObject("btnVoidInvoice.Image"), System.Drawing.Image)
        Me.btnVoidInvoice.Location = New System.Drawing.Point(35, 336)
        Me.btnVoidInvoice.LookAndFeel.SkinName = "Office Silver"
        Me.btnVoidInvoice.Name = "btnVoidInvoice"
        Me.btnVoidInvoice.Size = New System.Drawing.Size(344, 57)
        Me.btnVoidInvoice.TabIndex = 3
        Me.btnVoidInvoice.TabStop = False
        Me.btnVoidInvoice.Text = "  Void an Invoice"
        '
        'btnReprintInvoice
        '
        Me.btnReprintInvoice.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.btnReprintInvoice.Appearance.Options.UseFont = True
        Me.btnReprintInvoice.Appearance.Options.UseTextOptions = True
        Me.btnReprintInvoice.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnReprintInvoice.Image = CType(resources.GetObject("btnReprintInvoice.Image"), System.Drawing.Image)
        Me.btnReprintInvoice.Location = New System.Drawing.Point(35, 261)
        Me.btnReprintInvoice.LookAndFeel.SkinName = "Office Silver"
        Me.btnReprintInvoice.Name = "btnReprintInvoice"
        Me.btnReprintInvoice.Size = New System.Drawing.Size(344, 57)
        Me.btnReprintInvoice.TabIndex = 2
        Me.btnReprintInvoice.TabStop = False
        Me.btnReprintInvoice.Text = "  Re-print an Invoice"
        '
        'btnInvoiceCustomer
        '
        Me.btnInvoiceCustomer.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.btnInvoiceCustomer.Appearance.Options.UseFont = True
        Me.btnInvoiceCustomer.Appearance.Options.UseTextOptions = True
        Me.btnInvoiceCustomer.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnInvoiceCustomer.Image = CType(resources.GetObject("btnInvoiceCustomer.Image"), System.Drawing.Image)
        Me.btnInvoiceCustomer.Location = New System.Drawing.Point(35, 186)
        Me.btnInvoiceCustomer.LookAndFeel.SkinName = "Office Silver"
        Me.btnInvoiceCustomer.Name = "btnInvoiceCustomer"
        Me.btnInvoiceCustomer.Size = New System.Drawing.Size(344, 57)
        Me.btnInvoiceCustomer.TabIndex = 1
        Me.btnInvoiceCustomer.TabStop = False
        Me.btnInvoiceCustomer.Text = "  Invoice a Customer"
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
        Me.lblCopyright.Caption = "© Northwind Labs, a Fabrikam company"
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
        'btnVoidReceivePayment
        '
        Me.btnVoidReceivePayment.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.btnVoidReceivePayment.Appearance.Options.UseFont = True
        Me.btnVoidReceivePayment.Appearance.Options.UseTextOptions = True
        Me.btnVoidReceivePayment.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnVoidReceivePayment.Image = CType(resources.GetObject("btnVoidReceivePayment.Image"), System.Drawing.Image)
        Me.btnVoidReceivePayment.Location = New System.Drawing.Point(400, 411)
        Me.btnVoidReceivePayment.LookAndFeel.SkinName = "Office Silver"
        Me.btnVoidReceivePayment.Name = "btnVoidReceivePayment"
        Me.btnVoidReceivePayment.Size = New System.Drawing.Size(350, 57)
        Me.btnVoidReceivePayment.TabIndex = 8
        Me.btnVoidReceivePayment.TabStop = False
        Me.btnVoidReceivePayment.Text = "  Void a Receipt of Payment"
        '
        'btnReprintDeliveryDocument
        '
        Me.btnReprintDeliveryDocument.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.btnReprintDeliveryDocument.Appearance.Options.UseFont = True
        Me.btnReprintDeliveryDocument.Appearance.Options.UseTextOptions = True
        Me.btnReprintDeliveryDocument.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnReprintDeliveryDocument.Image = CType(resources.GetObject("btnReprintDeliveryDocument.Image"), System.Drawing.Image)
        Me.btnReprintDeliveryDocument.Location = New System.Drawing.Point(35, 411)
        Me.btnReprintDeliveryDocument.LookAndFeel.SkinName = "Office Silver"
        Me.btnReprintDeliveryDocument.Name = "btnReprintDeliveryDocument"
        Me.btnReprintDeliveryDocument.Size = New System.Drawing.Size(344, 57)
        Me.btnReprintDeliveryDocument.TabIndex = 4
        Me.btnReprintDeliveryDocument.TabStop = False
        Me.btnReprintDeliveryDocument.Text = "  Re-print a Delivery Document"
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
        Me.lblCompany.TabIndex = 41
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
        Me.lblTime.TabIndex = 43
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
        Me.lblDate.TabIndex = 42
        Me.lblDate.Text = "06/01/2011"
        '
        'MenuCustomerInvoice
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 527)
        Me.Controls.Add(Me.lblTime)
        Me.Controls.Add(Me.lblDate)
        Me.Controls.Add(Me.lblCompany)
        Me.Controls.Add(Me.btnVoidReceivePayment)
        Me.Controls.Add(Me.btnReprintDeliveryDocument)
        Me.Controls.Add(Me.lblHeader)
        Me.Controls.Add(Me.btnVoidDeliveryDocument)
        Me.Controls.Add(Me.btnReceivePayment)
        Me.Controls.Add(Me.btnReprintReceivePayment)
        Me.Controls.Add(Me.btnVoidInvoice)
        Me.Controls.Add(Me.btnReprintInvoice)
        Me.Controls.Add(Me.btnInvoiceCustomer)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.KeyPreview = True
        Me.LookAndFeel.SkinName = "Dashboard Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "MenuCustomerInvoice"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Customer Invoice"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblHeader As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnVoidDeliveryDocument As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnReceivePayment As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnReprintReceivePayment As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnVoidInvoice As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnReprintInvoice As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnInvoiceCustomer As DevExpress.XtraEditors.SimpleButton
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
    Friend WithEvents btnVoidReceivePayment As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnReprintDeliveryDocument As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblCompany As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblTime As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnHelp As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
