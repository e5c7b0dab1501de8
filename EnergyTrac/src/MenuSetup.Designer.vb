<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MenuSetup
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
        Me.lblHeader = New DevExpress.XtraEditors.LabelControl
        Me.btnReprintRebuildMenu = New DevExpress.XtraEditors.SimpleButton
        Me.btnBackupDatabase = New DevExpress.XtraEditors.SimpleButton
        Me.btnEditSubstituteProducts = New DevExpress.XtraEditors.SimpleButton
        Me.btnChangePSRConfiguration = New DevExpress.XtraEditors.SimpleButton
        Me.btnChangeTicketMessage = New DevExpress.XtraEditors.SimpleButton
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar
        Me.btnReturn = New DevExpress.XtraBars.BarLargeButtonItem
        Me.btnImportExport = New DevExpress.XtraBars.BarLargeButtonItem
        Me.btnAbout = New DevExpress.XtraBars.BarLargeButtonItem
        Me.btnHelp = New DevExpress.XtraBars.BarLargeButtonItem
        Me.Bar3 = New DevExpress.XtraBars.Bar
        Me.lblVersion = New DevExpress.XtraBars.BarStaticItem
        Me.lblCopyright = New DevExpress.XtraBars.BarStaticItem
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl
        Me.btnEditFavoriteItems = New DevExpress.XtraEditors.SimpleButton
        Me.btnChangeProductPrices = New DevExpress.XtraEditors.SimpleButton
        Me.lblCompany = New DevExpress.XtraEditors.LabelControl
        Me.lblTime = New DevExpress.XtraEditors.LabelControl
        Me.lblDate = New DevExpress.XtraEditors.LabelControl
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.BtnEditProductsCode = New DevExpress.XtraEditors.SimpleButton
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblHeader
        '
        Me.lblHeader.Appearance.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.lblHeader.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblHeader.Location = New System.Drawing.Point(317, 105)
        Me.lblHeader.Name = "lblHeader"
        Me.lblHeader.Size = New System.Drawing.Size(150, 25)
        Me.lblHeader.TabIndex = 23
        Me.lblHeader.Text = "Setup && Utilities"
        '
        'btnReprintRebuildMenu
        '
        Me.btnReprintRebuildMenu.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.btnReprintRebuildMenu.Appearance.Options.UseFont = True
        Me.btnReprintRebuildMenu.Appearance.Options.UseTextOptions = True
        Me.btnReprintRebuildMenu.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnReprintRebuildMenu.Image = My.Resources.Resources.Build
        Me.btnReprintRebuildMenu.Location = New System.Drawing.Point(403, 261)
        Me.btnReprintRebuildMenu.LookAndFeel.SkinName = "Office Silver"
        Me.btnReprintRebuildMenu.Name = "btnReprintRebuildMenu"
        Me.btnReprintRebuildMenu.Size = New System.Drawing.Size(347, 57)
        Me.btnReprintRebuildMenu.TabIndex = 5
        Me.btnReprintRebuildMenu.TabStop = False
        Me.btnReprintRebuildMenu.Text = "  Reprint / Rebuild Menu"
        '
        'btnBackupDatabase
        '
        Me.btnBackupDatabase.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.btnBackupDatabase.Appearance.Options.UseFont = True
        Me.btnBackupDatabase.Appearance.Options.UseTextOptions = True
        Me.btnBackupDatabase.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnBackupDatabase.Image = My.Resources.Resources.Save
        Me.btnBackupDatabase.Location = New System.Drawing.Point(403, 341)
        Me.btnBackupDatabase.LookAndFeel.SkinName = "Office Silver"
        Me.btnBackupDatabase.Name = "btnBackupDatabase"
        Me.btnBackupDatabase.Size = New System.Drawing.Size(347, 57)
        Me.btnBackupDatabase.TabIndex = 6
        Me.btnBackupDatabase.TabStop = False
        Me.btnBackupDatabase.Text = "  Backup Database"
        '
        'btnEditSubstituteProducts
        '
        Me.btnEditSubstituteProducts.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.btnEditSubstituteProducts.Appearance.Options.UseFont = True
        Me.btnEditSubstituteProducts.Appearance.Options.UseTextOptions = True
        Me.btnEditSubstituteProducts.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnEditSubstituteProducts.Image = My.Resources.Resources.Substitute
        Me.btnEditSubstituteProducts.Location = New System.Drawing.Point(39, 341)
        Me.btnEditSubstituteProducts.LookAndFeel.SkinName = "Office Silver"
        Me.btnEditSubstituteProducts.Name = "btnEditSubstituteProducts"
        Me.btnEditSubstituteProducts.Size = New System.Drawing.Size(343, 57)
        Me.btnEditSubstituteProducts.TabIndex = 7
        Me.btnEditSubstituteProducts.TabStop = False
        Me.btnEditSubstituteProducts.Text = "  Edit Substitute Products"
        '
        'btnChangePSRConfiguration
        '
        Me.btnChangePSRConfiguration.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.btnChangePSRConfiguration.Appearance.Options.UseFont = True
        Me.btnChangePSRConfiguration.Appearance.Options.UseTextOptions = True
        Me.btnChangePSRConfiguration.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnChangePSRConfiguration.Image = My.Resources.Resources.Change
        Me.btnChangePSRConfiguration.Location = New System.Drawing.Point(403, 416)
        Me.btnChangePSRConfiguration.LookAndFeel.SkinName = "Office Silver"
        Me.btnChangePSRConfiguration.Name = "btnChangePSRConfiguration"
        Me.btnChangePSRConfiguration.Size = New System.Drawing.Size(347, 57)
        Me.btnChangePSRConfiguration.TabIndex = 3
        Me.btnChangePSRConfiguration.TabStop = False
        Me.btnChangePSRConfiguration.Text = "Secured Setup && Utilities "
        '
        'btnChangeTicketMessage
        '
        Me.btnChangeTicketMessage.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.btnChangeTicketMessage.Appearance.Options.UseFont = True
        Me.btnChangeTicketMessage.Appearance.Options.UseTextOptions = True
        Me.btnChangeTicketMessage.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnChangeTicketMessage.Image = My.Resources.Resources.Message
        Me.btnChangeTicketMessage.Location = New System.Drawing.Point(35, 186)
        Me.btnChangeTicketMessage.LookAndFeel.SkinName = "Office Silver"
        Me.btnChangeTicketMessage.Name = "btnChangeTicketMessage"
        Me.btnChangeTicketMessage.Size = New System.Drawing.Size(347, 57)
        Me.btnChangeTicketMessage.TabIndex = 1
        Me.btnChangeTicketMessage.TabStop = False
        Me.btnChangeTicketMessage.Text = "  Change Ticket Message"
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
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnReturn, Me.btnAbout, Me.lblVersion, Me.lblCopyright, Me.btnHelp, Me.btnImportExport})
        Me.BarManager1.MaxItemId = 6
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
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnReturn), New DevExpress.XtraBars.LinkPersistInfo(Me.btnImportExport), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnAbout, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(Me.btnHelp)})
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
        'btnImportExport
        '
        Me.btnImportExport.Caption = "Import/Export"
        Me.btnImportExport.Id = 5
        Me.btnImportExport.LargeGlyph = My.Resources.Resources.Transfer1
        Me.btnImportExport.Name = "btnImportExport"
        Me.btnImportExport.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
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
        Me.lblCopyright.Caption = "© Example Vendor"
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
        'btnEditFavoriteItems
        '
        Me.btnEditFavoriteItems.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.btnEditFavoriteItems.Appearance.Options.UseFont = True
        Me.btnEditFavoriteItems.Appearance.Options.UseTextOptions = True
        Me.btnEditFavoriteItems.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnEditFavoriteItems.Image = My.Resources.Resources.Favorites
        Me.btnEditFavoriteItems.Location = New System.Drawing.Point(35, 416)
        Me.btnEditFavoriteItems.LookAndFeel.SkinName = "Office Silver"
        Me.btnEditFavoriteItems.Name = "btnEditFavoriteItems"
        Me.btnEditFavoriteItems.Size = New System.Drawing.Size(343, 57)
        Me.btnEditFavoriteItems.TabIndex = 8
        Me.btnEditFavoriteItems.TabStop = False
        Me.btnEditFavoriteItems.Text = "  Edit Favorite Items"
        '
        'btnChangeProductPrices
        '
        Me.btnChangeProductPrices.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.btnChangeProductPrices.Appearance.Options.UseFont = True
        Me.btnChangeProductPrices.Appearance.Options.UseTextOptions = True
        Me.btnChangeProductPrices.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnChangeProductPrices.Image = My.Resources.Resources.PriceLevel
        Me.btnChangeProductPrices.Location = New System.Drawing.Point(35, 261)
        Me.btnChangeProductPrices.LookAndFeel.SkinName = "Office Silver"
        Me.btnChangeProductPrices.Name = "btnChangeProductPrices"
        Me.btnChangeProductPrices.Size = New System.Drawing.Size(347, 57)
        Me.btnChangeProductPrices.TabIndex = 4
        Me.btnChangeProductPrices.TabStop = False
        Me.btnChangeProductPrices.Text = "  Change Product Prices"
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
        'Timer1
        '
        '
        'BtnEditProductsCode
        '
        Me.BtnEditProductsCode.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.BtnEditProductsCode.Appearance.Options.UseFont = True
        Me.BtnEditProductsCode.Appearance.Options.UseTextOptions = True
        Me.BtnEditProductsCode.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.BtnEditProductsCode.Image = My.Resources.Resources.Substitute
        Me.BtnEditProductsCode.Location = New System.Drawing.Point(403, 186)
        Me.BtnEditProductsCode.LookAndFeel.SkinName = "Office Silver"
        Me.BtnEditProductsCode.Name = "BtnEditProductsCode"
        Me.BtnEditProductsCode.Size = New System.Drawing.Size(347, 57)
        Me.BtnEditProductsCode.TabIndex = 48
        Me.BtnEditProductsCode.TabStop = False
        Me.BtnEditProductsCode.Text = "  Edit  Product Codes"
        '
        'MenuSetup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 527)
        Me.Controls.Add(Me.BtnEditProductsCode)
        Me.Controls.Add(Me.lblTime)
        Me.Controls.Add(Me.lblDate)
        Me.Controls.Add(Me.lblCompany)
        Me.Controls.Add(Me.btnEditFavoriteItems)
        Me.Controls.Add(Me.btnChangeProductPrices)
        Me.Controls.Add(Me.lblHeader)
        Me.Controls.Add(Me.btnReprintRebuildMenu)
        Me.Controls.Add(Me.btnBackupDatabase)
        Me.Controls.Add(Me.btnEditSubstituteProducts)
        Me.Controls.Add(Me.btnChangePSRConfiguration)
        Me.Controls.Add(Me.btnChangeTicketMessage)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.KeyPreview = True
        Me.LookAndFeel.SkinName = "Dashboard Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "MenuSetup"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Setup & Utilities"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblHeader As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnReprintRebuildMenu As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnBackupDatabase As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnEditSubstituteProducts As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnChangePSRConfiguration As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnChangeTicketMessage As DevExpress.XtraEditors.SimpleButton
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
    Friend WithEvents btnEditFavoriteItems As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnChangeProductPrices As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblCompany As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblTime As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnHelp As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnImportExport As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents BtnEditProductsCode As DevExpress.XtraEditors.SimpleButton
End Class
