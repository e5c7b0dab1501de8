<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BillingDateOdometer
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BillingDateOdometer))
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.btnSave = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnUndo = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnClose = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnHelp = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.lblVersion = New DevExpress.XtraBars.BarStaticItem()
        Me.lblCopyright = New DevExpress.XtraBars.BarStaticItem()
        Me.BarLargeButtonItem1 = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.lblTime = New DevExpress.XtraEditors.LabelControl()
        Me.lblDate = New DevExpress.XtraEditors.LabelControl()
        Me.lblHeader = New DevExpress.XtraEditors.LabelControl()
        Me.lblLastUsedBillingDate = New DevExpress.XtraEditors.LabelControl()
        Me.lblNewBillingDate = New DevExpress.XtraEditors.LabelControl()
        Me.lblNewOdometerReading = New DevExpress.XtraEditors.LabelControl()
        Me.txtNewOdometerReading = New DevExpress.XtraEditors.TextEdit()
        Me.lblLastUsedOdometerReading = New DevExpress.XtraEditors.LabelControl()
        Me.grpBillingDate = New DevExpress.XtraEditors.GroupControl()
        Me.dtmNewBillingDate = New DevExpress.XtraEditors.DateEdit()
        Me.btnDayPrevious = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDayNext = New DevExpress.XtraEditors.SimpleButton()
        Me.txtLastUsedBillingDate = New DevExpress.XtraEditors.TextEdit()
        Me.grpOdometerReading = New DevExpress.XtraEditors.GroupControl()
        Me.txtLastUsedOdometerReading = New DevExpress.XtraEditors.TextEdit()
        Me.lblCompany = New DevExpress.XtraEditors.LabelControl()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.MSComm1 = New AxMSCommLib.AxMSComm()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNewOdometerReading.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpBillingDate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpBillingDate.SuspendLayout()
        CType(Me.dtmNewBillingDate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtmNewBillingDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLastUsedBillingDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpOdometerReading, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpOdometerReading.SuspendLayout()
        CType(Me.txtLastUsedOdometerReading.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MSComm1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnClose, Me.btnSave, Me.lblVersion, Me.lblCopyright, Me.BarLargeButtonItem1, Me.btnUndo, Me.btnHelp})
        Me.BarManager1.MaxItemId = 8
        '
        'Bar1
        '
        Me.Bar1.BarItemHorzIndent = 15
        Me.Bar1.BarItemVertIndent = 5
        Me.Bar1.BarName = "Tools"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnSave, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnUndo), New DevExpress.XtraBars.LinkPersistInfo(Me.btnClose, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnHelp)})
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
        Me.btnUndo.Id = 6
        Me.btnUndo.LargeGlyph = My.Resources.Resources.Undo
        Me.btnUndo.Name = "btnUndo"
        '
        'btnClose
        '
        Me.btnClose.Caption = "Close"
        Me.btnClose.Id = 0
        Me.btnClose.LargeGlyph = My.Resources.Resources.Close
        Me.btnClose.Name = "btnClose"
        '
        'btnHelp
        '
        Me.btnHelp.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.btnHelp.Glyph = My.Resources.Resources.Help
        Me.btnHelp.Id = 7
        Me.btnHelp.Name = "btnHelp"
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
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 527)
        Me.barDockControlBottom.Size = New System.Drawing.Size(784, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 71)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 456)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(784, 71)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 456)
        '
        'lblVersion
        '
        Me.lblVersion.Border = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblVersion.Caption = "Energy Trac 4.0.1.101206"
        Me.lblVersion.Id = 3
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'lblCopyright
        '
        Me.lblCopyright.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.lblCopyright.Border = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblCopyright.Caption = "© Contoso Labs, a Fabrikam company"
        Me.lblCopyright.Id = 4
        Me.lblCopyright.Name = "lblCopyright"
        Me.lblCopyright.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'BarLargeButtonItem1
        '
        Me.BarLargeButtonItem1.Caption = "Undo"
        Me.BarLargeButtonItem1.Id = 5
        Me.BarLargeButtonItem1.Name = "BarLargeButtonItem1"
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
        Me.lblTime.TabIndex = 35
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
        Me.lblDate.TabIndex = 34
        Me.lblDate.Text = "06/01/2011"
        '
        'lblHeader
        '
        Me.lblHeader.Appearance.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.lblHeader.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblHeader.Location = New System.Drawing.Point(239, 105)
        Me.lblHeader.Name = "lblHeader"
        Me.lblHeader.Size = New System.Drawing.Size(311, 25)
        Me.lblHeader.TabIndex = 33
        Me.lblHeader.Text = "Billing Date && Odometer Reading"
        '
        'lblLastUsedBillingDate
        '
        Me.lblLastUsedBillingDate.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.lblLastUsedBillingDate.Location = New System.Drawing.Point(28, 55)
        Me.lblLastUsedBillingDate.Name = "lblLastUsedBillingDate"
        Me.lblLastUsedBillingDate.Size = New System.Drawing.Size(187, 23)
        Me.lblLastUsedBillingDate.TabIndex = 37
        Me.lblLastUsedBillingDate.Text = "Last Used Billing Date:"
        '
        'lblNewBillingDate
        '
        Me.lblNewBillingDate.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.lblNewBillingDate.Location = New System.Drawing.Point(27, 103)
        Me.lblNewBillingDate.Name = "lblNewBillingDate"
        Me.lblNewBillingDate.Size = New System.Drawing.Size(278, 23)
        Me.lblNewBillingDate.TabIndex = 40
        Me.lblNewBillingDate.Text = "New Billing Date (MM/DD/YYYY):"
        '
        'lblNewOdometerReading
        '
        Me.lblNewOdometerReading.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.lblNewOdometerReading.Location = New System.Drawing.Point(28, 102)
        Me.lblNewOdometerReading.Name = "lblNewOdometerReading"
        Me.lblNewOdometerReading.Size = New System.Drawing.Size(208, 23)
        Me.lblNewOdometerReading.TabIndex = 44
        Me.lblNewOdometerReading.Text = "New Odometer Reading:"
        '
        'txtNewOdometerReading
        '
        Me.txtNewOdometerReading.EditValue = ""
        Me.txtNewOdometerReading.Location = New System.Drawing.Point(356, 99)
        Me.txtNewOdometerReading.MenuManager = Me.BarManager1
        Me.txtNewOdometerReading.Name = "txtNewOdometerReading"
        Me.txtNewOdometerReading.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.txtNewOdometerReading.Properties.Appearance.Options.UseFont = True
        Me.txtNewOdometerReading.Properties.Appearance.Options.UseTextOptions = True
        Me.txtNewOdometerReading.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtNewOdometerReading.Properties.AutoHeight = False
        Me.txtNewOdometerReading.Properties.Mask.EditMask = "\d{1,9}"
        Me.txtNewOdometerReading.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.txtNewOdometerReading.Properties.MaxLength = 9
        Me.txtNewOdometerReading.Size = New System.Drawing.Size(162, 29)
        Me.txtNewOdometerReading.TabIndex = 2
        '
        'lblLastUsedOdometerReading
        '
        Me.lblLastUsedOdometerReading.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.lblLastUsedOdometerReading.Location = New System.Drawing.Point(26, 54)
        Me.lblLastUsedOdometerReading.Name = "lblLastUsedOdometerReading"
        Me.lblLastUsedOdometerReading.Size = New System.Drawing.Size(251, 23)
        Me.lblLastUsedOdometerReading.TabIndex = 41
        Me.lblLastUsedOdometerReading.Text = "Last Used Odometer Reading:"
        '
        'grpBillingDate
        '
        Me.grpBillingDate.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.grpBillingDate.AppearanceCaption.Options.UseFont = True
        Me.grpBillingDate.Controls.Add(Me.dtmNewBillingDate)
        Me.grpBillingDate.Controls.Add(Me.btnDayPrevious)
        Me.grpBillingDate.Controls.Add(Me.btnDayNext)
        Me.grpBillingDate.Controls.Add(Me.txtLastUsedBillingDate)
        Me.grpBillingDate.Controls.Add(Me.lblLastUsedBillingDate)
        Me.grpBillingDate.Controls.Add(Me.lblNewBillingDate)
        Me.grpBillingDate.Location = New System.Drawing.Point(102, 176)
        Me.grpBillingDate.Name = "grpBillingDate"
        Me.grpBillingDate.Size = New System.Drawing.Size(558, 152)
        Me.grpBillingDate.TabIndex = 50
        Me.grpBillingDate.Text = "Billing Date"
        '
        'dtmNewBillingDate
        '
        Me.dtmNewBillingDate.EditValue = ""
        Me.dtmNewBillingDate.Location = New System.Drawing.Point(356, 100)
        Me.dtmNewBillingDate.MenuManager = Me.BarManager1
        Me.dtmNewBillingDate.Name = "dtmNewBillingDate"
        Me.dtmNewBillingDate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.dtmNewBillingDate.Properties.Appearance.Options.UseFont = True
        Me.dtmNewBillingDate.Properties.Appearance.Options.UseTextOptions = True
        Me.dtmNewBillingDate.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.dtmNewBillingDate.Properties.AutoHeight = False
        Me.dtmNewBillingDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtmNewBillingDate.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtmNewBillingDate.Size = New System.Drawing.Size(167, 29)
        Me.dtmNewBillingDate.TabIndex = 1
        '
        'btnDayPrevious
        '
        Me.btnDayPrevious.Image = My.Resources.Resources.DayPrevious
        Me.btnDayPrevious.Location = New System.Drawing.Point(324, 100)
        Me.btnDayPrevious.Name = "btnDayPrevious"
        Me.btnDayPrevious.Size = New System.Drawing.Size(31, 29)
        Me.btnDayPrevious.TabIndex = 47
        Me.btnDayPrevious.TabStop = False
        Me.btnDayPrevious.ToolTip = "Previous Day"
        '
        'btnDayNext
        '
        Me.btnDayNext.Image = My.Resources.Resources.DayNext
        Me.btnDayNext.Location = New System.Drawing.Point(522, 100)
        Me.btnDayNext.Name = "btnDayNext"
        Me.btnDayNext.Size = New System.Drawing.Size(31, 29)
        Me.btnDayNext.TabIndex = 46
        Me.btnDayNext.TabStop = False
        Me.btnDayNext.ToolTip = "Next Day"
        '
        'txtLastUsedBillingDate
        '
        Me.txtLastUsedBillingDate.EditValue = ""
        Me.txtLastUsedBillingDate.Enabled = False
        Me.txtLastUsedBillingDate.Location = New System.Drawing.Point(356, 52)
        Me.txtLastUsedBillingDate.MenuManager = Me.BarManager1
        Me.txtLastUsedBillingDate.Name = "txtLastUsedBillingDate"
        Me.txtLastUsedBillingDate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.txtLastUsedBillingDate.Properties.Appearance.ForeColor = System.Drawing.Color.DimGray
        Me.txtLastUsedBillingDate.Properties.Appearance.Options.UseFont = True
        Me.txtLastUsedBillingDate.Properties.Appearance.Options.UseForeColor = True
        Me.txtLastUsedBillingDate.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLastUsedBillingDate.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtLastUsedBillingDate.Properties.AutoHeight = False
        Me.txtLastUsedBillingDate.Size = New System.Drawing.Size(162, 29)
        Me.txtLastUsedBillingDate.TabIndex = 0
        '
        'grpOdometerReading
        '
        Me.grpOdometerReading.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.grpOdometerReading.AppearanceCaption.Options.UseFont = True
        Me.grpOdometerReading.Controls.Add(Me.txtLastUsedOdometerReading)
        Me.grpOdometerReading.Controls.Add(Me.lblLastUsedOdometerReading)
        Me.grpOdometerReading.Controls.Add(Me.lblNewOdometerReading)
        Me.grpOdometerReading.Controls.Add(Me.txtNewOdometerReading)
        Me.grpOdometerReading.Location = New System.Drawing.Point(102, 354)
        Me.grpOdometerReading.Name = "grpOdometerReading"
        Me.grpOdometerReading.Size = New System.Drawing.Size(558, 145)
        Me.grpOdometerReading.TabIndex = 51
        Me.grpOdometerReading.Text = "Odometer Reading"
        '
        'txtLastUsedOdometerReading
        '
        Me.txtLastUsedOdometerReading.EditValue = ""
        Me.txtLastUsedOdometerReading.Enabled = False
        Me.txtLastUsedOdometerReading.Location = New System.Drawing.Point(356, 51)
        Me.txtLastUsedOdometerReading.MenuManager = Me.BarManager1
        Me.txtLastUsedOdometerReading.Name = "txtLastUsedOdometerReading"
        Me.txtLastUsedOdometerReading.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.txtLastUsedOdometerReading.Properties.Appearance.ForeColor = System.Drawing.Color.DimGray
        Me.txtLastUsedOdometerReading.Properties.Appearance.Options.UseFont = True
        Me.txtLastUsedOdometerReading.Properties.Appearance.Options.UseForeColor = True
        Me.txtLastUsedOdometerReading.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLastUsedOdometerReading.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtLastUsedOdometerReading.Properties.AutoHeight = False
        Me.txtLastUsedOdometerReading.Size = New System.Drawing.Size(162, 29)
        Me.txtLastUsedOdometerReading.TabIndex = 0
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
        Me.lblCompany.TabIndex = 56
        Me.lblCompany.Text = "Company Name"
        '
        'Timer1
        '
        '
        'MSComm1
        '
        Me.MSComm1.Enabled = True
        Me.MSComm1.Location = New System.Drawing.Point(373, 244)
        Me.MSComm1.Name = "MSComm1"
        Me.MSComm1.OcxState = CType(resources.GetObject("MSComm1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.MSComm1.Size = New System.Drawing.Size(38, 38)
        Me.MSComm1.TabIndex = 93
        '
        'BillingDateOdometer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 527)
        Me.Controls.Add(Me.MSComm1)
        Me.Controls.Add(Me.lblCompany)
        Me.Controls.Add(Me.grpOdometerReading)
        Me.Controls.Add(Me.grpBillingDate)
        Me.Controls.Add(Me.lblTime)
        Me.Controls.Add(Me.lblDate)
        Me.Controls.Add(Me.lblHeader)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.KeyPreview = True
        Me.LookAndFeel.SkinName = "Dashboard Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "BillingDateOdometer"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Billing Date & Odometer Reading"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNewOdometerReading.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpBillingDate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpBillingDate.ResumeLayout(False)
        Me.grpBillingDate.PerformLayout()
        CType(Me.dtmNewBillingDate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtmNewBillingDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLastUsedBillingDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpOdometerReading, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpOdometerReading.ResumeLayout(False)
        Me.grpOdometerReading.PerformLayout()
        CType(Me.txtLastUsedOdometerReading.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MSComm1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents btnClose As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnSave As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents lblVersion As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents lblCopyright As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents lblTime As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblHeader As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblNewOdometerReading As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtNewOdometerReading As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblLastUsedOdometerReading As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblNewBillingDate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblLastUsedBillingDate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents grpOdometerReading As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtLastUsedOdometerReading As DevExpress.XtraEditors.TextEdit
    Friend WithEvents grpBillingDate As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtLastUsedBillingDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnDayPrevious As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnDayNext As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnUndo As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents BarLargeButtonItem1 As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents lblCompany As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents dtmNewBillingDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents btnHelp As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents MSComm1 As AxMSCommLib.AxMSComm
End Class
