<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ChangeTicketMessage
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
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar
        Me.btnSave = New DevExpress.XtraBars.BarLargeButtonItem
        Me.btnUndo = New DevExpress.XtraBars.BarLargeButtonItem
        Me.btnClose = New DevExpress.XtraBars.BarLargeButtonItem
        Me.btnHelp = New DevExpress.XtraBars.BarLargeButtonItem
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl
        Me.lblVersion = New DevExpress.XtraBars.BarStaticItem
        Me.lblCopyright = New DevExpress.XtraBars.BarStaticItem
        Me.lblTicketMessage = New DevExpress.XtraEditors.LabelControl
        Me.txtTicketMessage = New DevExpress.XtraEditors.TextEdit
        Me.MemoTicketMessage = New DevExpress.XtraEditors.MemoEdit
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTicketMessage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MemoTicketMessage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnClose, Me.btnSave, Me.lblVersion, Me.lblCopyright, Me.btnUndo, Me.btnHelp})
        Me.BarManager1.MaxItemId = 7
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
        Me.btnUndo.Id = 5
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
        Me.btnHelp.Id = 6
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
        Me.lblCopyright.Caption = "© Northwind Labs, an braneTra company"
        Me.lblCopyright.Id = 4
        Me.lblCopyright.Name = "lblCopyright"
        Me.lblCopyright.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'lblTicketMessage
        '
        Me.lblTicketMessage.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.lblTicketMessage.Location = New System.Drawing.Point(47, 111)
        Me.lblTicketMessage.Name = "lblTicketMessage"
        Me.lblTicketMessage.Size = New System.Drawing.Size(127, 23)
        Me.lblTicketMessage.TabIndex = 41
        Me.lblTicketMessage.Text = "Ticket Message"
        '
        'txtTicketMessage
        '
        Me.txtTicketMessage.EditValue = ""
        Me.txtTicketMessage.Location = New System.Drawing.Point(51, 140)
        Me.txtTicketMessage.MenuManager = Me.BarManager1
        Me.txtTicketMessage.Name = "txtTicketMessage"
        Me.txtTicketMessage.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.txtTicketMessage.Properties.Appearance.ForeColor = System.Drawing.Color.DimGray
        Me.txtTicketMessage.Properties.Appearance.Options.UseFont = True
        Me.txtTicketMessage.Properties.Appearance.Options.UseForeColor = True
        Me.txtTicketMessage.Properties.Appearance.Options.UseTextOptions = True
        Me.txtTicketMessage.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.txtTicketMessage.Properties.AutoHeight = False
        Me.txtTicketMessage.Size = New System.Drawing.Size(10, 10)
        Me.txtTicketMessage.TabIndex = 0
        Me.txtTicketMessage.Tag = "ticket_message"
        Me.txtTicketMessage.Visible = False
        '
        'MemoTicketMessage
        '
        Me.MemoTicketMessage.Location = New System.Drawing.Point(47, 140)
        Me.MemoTicketMessage.MenuManager = Me.BarManager1
        Me.MemoTicketMessage.Name = "MemoTicketMessage"
        Me.MemoTicketMessage.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MemoTicketMessage.Properties.Appearance.Options.UseFont = True
        Me.MemoTicketMessage.Size = New System.Drawing.Size(691, 338)
        Me.MemoTicketMessage.TabIndex = 1
        Me.MemoTicketMessage.Tag = "ticket_message"
        '
        'ChangeTicketMessage
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 527)
        Me.Controls.Add(Me.MemoTicketMessage)
        Me.Controls.Add(Me.txtTicketMessage)
        Me.Controls.Add(Me.lblTicketMessage)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.KeyPreview = True
        Me.LookAndFeel.SkinName = "Dashboard Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "ChangeTicketMessage"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = ""
        Me.Text = "Change Ticket Message"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTicketMessage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemoTicketMessage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents lblVersion As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents lblCopyright As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents lblTicketMessage As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtTicketMessage As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnUndo As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents MemoTicketMessage As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents btnHelp As DevExpress.XtraBars.BarLargeButtonItem
End Class
