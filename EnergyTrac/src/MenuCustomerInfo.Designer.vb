<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MenuCustomerInfo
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
        Me.btnViewAccount = New DevExpress.XtraEditors.SimpleButton()
        Me.btnViewNotes = New DevExpress.XtraEditors.SimpleButton()
        Me.btnViewBookings = New DevExpress.XtraEditors.SimpleButton()
        Me.btnViewSplits = New DevExpress.XtraEditors.SimpleButton()
        Me.btnViewSpecialPricing = New DevExpress.XtraEditors.SimpleButton()
        Me.btnViewHistory = New DevExpress.XtraEditors.SimpleButton()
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
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnClose})
        Me.BarManager1.MaxItemId = 1
        '
        'Bar1
        '
        Me.Bar1.BarItemHorzIndent = 15
        Me.Bar1.BarItemVertIndent = 5
        Me.Bar1.BarName = "Tools"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnClose)})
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
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 567)
        Me.barDockControlBottom.Size = New System.Drawing.Size(784, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 65)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 502)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(784, 65)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 502)
        '
        'lblTitle
        '
        Me.lblTitle.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.lblTitle.Location = New System.Drawing.Point(24, 89)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(300, 23)
        Me.lblTitle.TabIndex = 4
        Me.lblTitle.Text = "View Customer Info"
        '
        'btnViewAccount
        '
        Me.btnViewAccount.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.btnViewAccount.Appearance.Options.UseFont = True
        Me.btnViewAccount.Appearance.Options.UseTextOptions = True
        Me.btnViewAccount.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnViewAccount.Location = New System.Drawing.Point(36, 130)
        Me.btnViewAccount.LookAndFeel.SkinName = "Office Silver"
        Me.btnViewAccount.Name = "btnViewAccount"
        Me.btnViewAccount.Size = New System.Drawing.Size(344, 57)
        Me.btnViewAccount.TabIndex = 5
        Me.btnViewAccount.TabStop = False
        Me.btnViewAccount.Text = "  View Customer Account"
        '
        'btnViewNotes
        '
        Me.btnViewNotes.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.btnViewNotes.Appearance.Options.UseFont = True
        Me.btnViewNotes.Appearance.Options.UseTextOptions = True
        Me.btnViewNotes.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnViewNotes.Location = New System.Drawing.Point(36, 200)
        Me.btnViewNotes.LookAndFeel.SkinName = "Office Silver"
        Me.btnViewNotes.Name = "btnViewNotes"
        Me.btnViewNotes.Size = New System.Drawing.Size(344, 57)
        Me.btnViewNotes.TabIndex = 6
        Me.btnViewNotes.TabStop = False
        Me.btnViewNotes.Text = "  View Customer Notes"
        '
        'btnViewBookings
        '
        Me.btnViewBookings.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.btnViewBookings.Appearance.Options.UseFont = True
        Me.btnViewBookings.Appearance.Options.UseTextOptions = True
        Me.btnViewBookings.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnViewBookings.Location = New System.Drawing.Point(36, 270)
        Me.btnViewBookings.LookAndFeel.SkinName = "Office Silver"
        Me.btnViewBookings.Name = "btnViewBookings"
        Me.btnViewBookings.Size = New System.Drawing.Size(344, 57)
        Me.btnViewBookings.TabIndex = 7
        Me.btnViewBookings.TabStop = False
        Me.btnViewBookings.Text = "  View Customer Bookings"
        '
        'btnViewSplits
        '
        Me.btnViewSplits.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.btnViewSplits.Appearance.Options.UseFont = True
        Me.btnViewSplits.Appearance.Options.UseTextOptions = True
        Me.btnViewSplits.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnViewSplits.Location = New System.Drawing.Point(36, 340)
        Me.btnViewSplits.LookAndFeel.SkinName = "Office Silver"
        Me.btnViewSplits.Name = "btnViewSplits"
        Me.btnViewSplits.Size = New System.Drawing.Size(344, 57)
        Me.btnViewSplits.TabIndex = 8
        Me.btnViewSplits.TabStop = False
        Me.btnViewSplits.Text = "  View Customer Splits"
        '
        'btnViewSpecialPricing
        '
        Me.btnViewSpecialPricing.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.btnViewSpecialPricing.Appearance.Options.UseFont = True
        Me.btnViewSpecialPricing.Appearance.Options.UseTextOptions = True
        Me.btnViewSpecialPricing.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnViewSpecialPricing.Location = New System.Drawing.Point(36, 410)
        Me.btnViewSpecialPricing.LookAndFeel.SkinName = "Office Silver"
        Me.btnViewSpecialPricing.Name = "btnViewSpecialPricing"
        Me.btnViewSpecialPricing.Size = New System.Drawing.Size(344, 57)
        Me.btnViewSpecialPricing.TabIndex = 9
        Me.btnViewSpecialPricing.TabStop = False
        Me.btnViewSpecialPricing.Text = "  View Customer Special Pricing"
        '
        'btnViewHistory
        '
        Me.btnViewHistory.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.btnViewHistory.Appearance.Options.UseFont = True
        Me.btnViewHistory.Appearance.Options.UseTextOptions = True
        Me.btnViewHistory.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnViewHistory.Location = New System.Drawing.Point(36, 480)
        Me.btnViewHistory.LookAndFeel.SkinName = "Office Silver"
        Me.btnViewHistory.Name = "btnViewHistory"
        Me.btnViewHistory.Size = New System.Drawing.Size(344, 57)
        Me.btnViewHistory.TabIndex = 10
        Me.btnViewHistory.TabStop = False
        Me.btnViewHistory.Text = "  View Customer History"
        '
        'MenuCustomerInfo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 567)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.btnViewAccount)
        Me.Controls.Add(Me.btnViewNotes)
        Me.Controls.Add(Me.btnViewBookings)
        Me.Controls.Add(Me.btnViewSplits)
        Me.Controls.Add(Me.btnViewSpecialPricing)
        Me.Controls.Add(Me.btnViewHistory)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.KeyPreview = True
        LookAndFeel.SkinName = "Dashboard Blue"
        LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "MenuCustomerInfo"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "View Customer Info"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents btnViewAccount As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnViewNotes As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnViewBookings As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnViewSplits As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnViewSpecialPricing As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnViewHistory As DevExpress.XtraEditors.SimpleButton
End Class
