<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TransmitToOffice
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
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.btnModem = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnNetwork = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnRamFlashCard = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnNoSend = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnHelp = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnClose = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.lblTransmitMessage = New DevExpress.XtraEditors.LabelControl()
        Me.lblTransmitList = New DevExpress.XtraEditors.LabelControl()
        Me.lblTransmitList1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.ProgressBarControl2 = New DevExpress.XtraEditors.ProgressBarControl()
        Me.MarqueeProgressBarControl1 = New DevExpress.XtraEditors.MarqueeProgressBarControl()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnClose, Me.btnModem, Me.btnNetwork, Me.btnRamFlashCard, Me.btnNoSend, Me.btnHelp})
        Me.BarManager1.MaxItemId = 12
        '
        'Bar1
        '
        Me.Bar1.BarItemHorzIndent = 15
        Me.Bar1.BarItemVertIndent = 5
        Me.Bar1.BarName = "Tools"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnModem, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnNetwork), New DevExpress.XtraBars.LinkPersistInfo(Me.btnRamFlashCard), New DevExpress.XtraBars.LinkPersistInfo(Me.btnNoSend), New DevExpress.XtraBars.LinkPersistInfo(Me.btnHelp, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnClose, True)})
        Me.Bar1.OptionsBar.AllowQuickCustomization = False
        Me.Bar1.OptionsBar.DrawDragBorder = False
        Me.Bar1.OptionsBar.UseWholeRow = True
        Me.Bar1.Text = "Tools"
        '
        'btnModem
        '
        Me.btnModem.Caption = "Modem"
        Me.btnModem.Id = 6
        Me.btnModem.LargeGlyph = My.Resources.Resources.Modem
        Me.btnModem.Name = "btnModem"
        '
        'btnNetwork
        '
        Me.btnNetwork.Caption = "Network"
        Me.btnNetwork.Id = 8
        Me.btnNetwork.LargeGlyph = My.Resources.Resources.Transfer1
        Me.btnNetwork.Name = "btnNetwork"
        '
        'btnRamFlashCard
        '
        Me.btnRamFlashCard.Caption = "Ram/Flash Card"
        Me.btnRamFlashCard.Id = 7
        Me.btnRamFlashCard.LargeGlyph = My.Resources.Resources.RamFlashCard
        Me.btnRamFlashCard.Name = "btnRamFlashCard"
        '
        'btnNoSend
        '
        Me.btnNoSend.Caption = "No Send"
        Me.btnNoSend.Id = 9
        Me.btnNoSend.LargeGlyph = My.Resources.Resources.Cancel
        Me.btnNoSend.Name = "btnNoSend"
        '
        'btnHelp
        '
        Me.btnHelp.Caption = "Help"
        Me.btnHelp.Id = 10
        Me.btnHelp.LargeGlyph = My.Resources.Resources.Help
        Me.btnHelp.Name = "btnHelp"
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
        Me.barDockControlTop.Size = New System.Drawing.Size(784, 73)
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
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 73)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 454)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(784, 73)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 454)
        '
        'lblTransmitMessage
        '
        Me.lblTransmitMessage.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.lblTransmitMessage.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblTransmitMessage.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblTransmitMessage.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblTransmitMessage.Location = New System.Drawing.Point(33, 90)
        Me.lblTransmitMessage.Name = "lblTransmitMessage"
        Me.lblTransmitMessage.Size = New System.Drawing.Size(739, 60)
        Me.lblTransmitMessage.TabIndex = 59
        '
        'lblTransmitList
        '
        Me.lblTransmitList.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.lblTransmitList.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lblTransmitList.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblTransmitList.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblTransmitList.Location = New System.Drawing.Point(33, 156)
        Me.lblTransmitList.Name = "lblTransmitList"
        Me.lblTransmitList.Size = New System.Drawing.Size(450, 330)
        Me.lblTransmitList.TabIndex = 65
        '
        'lblTransmitList1
        '
        Me.lblTransmitList1.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.lblTransmitList1.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lblTransmitList1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblTransmitList1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblTransmitList1.Location = New System.Drawing.Point(489, 156)
        Me.lblTransmitList1.Name = "lblTransmitList1"
        Me.lblTransmitList1.Size = New System.Drawing.Size(283, 330)
        Me.lblTransmitList1.TabIndex = 66
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.LabelControl1.Location = New System.Drawing.Point(33, 468)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(0, 16)
        Me.LabelControl1.TabIndex = 67
        '
        'ProgressBarControl2
        '
        Me.ProgressBarControl2.Location = New System.Drawing.Point(33, 490)
        Me.ProgressBarControl2.Name = "ProgressBarControl2"
        Me.ProgressBarControl2.Size = New System.Drawing.Size(739, 18)
        Me.ProgressBarControl2.TabIndex = 68
        Me.ProgressBarControl2.Visible = False
        '
        'MarqueeProgressBarControl1
        '
        Me.MarqueeProgressBarControl1.Location = New System.Drawing.Point(33, 490)
        Me.MarqueeProgressBarControl1.Name = "MarqueeProgressBarControl1"
        Me.MarqueeProgressBarControl1.Size = New System.Drawing.Size(739, 25)
        Me.MarqueeProgressBarControl1.TabIndex = 69
        Me.MarqueeProgressBarControl1.Visible = False
        '
        'TransmitToOffice
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 527)
        Me.Controls.Add(Me.MarqueeProgressBarControl1)
        Me.Controls.Add(Me.ProgressBarControl2)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.lblTransmitList1)
        Me.Controls.Add(Me.lblTransmitList)
        Me.Controls.Add(Me.lblTransmitMessage)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.KeyPreview = True
        LookAndFeel.SkinName = "Dashboard Blue"
        LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "TransmitToOffice"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Transmit to Office"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents btnModem As DevExpress.XtraBars.BarLargeButtonItem
End Class
