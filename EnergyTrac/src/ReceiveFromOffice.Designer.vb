<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReceiveFromOffice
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
        Me.btnModem = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnRamFlashCard = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnClose = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.lblReceiveMessage = New DevExpress.XtraEditors.LabelControl()
        Me.lblReceiveList = New DevExpress.XtraEditors.LabelControl()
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
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnClose, Me.btnModem, Me.btnRamFlashCard})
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
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnModem, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnRamFlashCard), New DevExpress.XtraBars.LinkPersistInfo(Me.btnClose, True)})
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
        'btnRamFlashCard
        '
        Me.btnRamFlashCard.Caption = "Ram/Flash Card"
        Me.btnRamFlashCard.Id = 7
        Me.btnRamFlashCard.LargeGlyph = My.Resources.Resources.RamFlashCard
        Me.btnRamFlashCard.Name = "btnRamFlashCard"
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
        'lblReceiveMessage
        '
        Me.lblReceiveMessage.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.lblReceiveMessage.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblReceiveMessage.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblReceiveMessage.Location = New System.Drawing.Point(33, 90)
        Me.lblReceiveMessage.Name = "lblReceiveMessage"
        Me.lblReceiveMessage.Size = New System.Drawing.Size(246, 23)
        Me.lblReceiveMessage.TabIndex = 59
        Me.lblReceiveMessage.Text = "Ready to receive office files..."
        '
        'lblReceiveList
        '
        Me.lblReceiveList.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.lblReceiveList.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lblReceiveList.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblReceiveList.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblReceiveList.Location = New System.Drawing.Point(33, 126)
        Me.lblReceiveList.Name = "lblReceiveList"
        Me.lblReceiveList.Size = New System.Drawing.Size(739, 389)
        Me.lblReceiveList.TabIndex = 65
        Me.lblReceiveList.Text = "Receiving - "
        '
        'ReceiveFromOffice
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 527)
        Me.Controls.Add(Me.lblReceiveList)
        Me.Controls.Add(Me.lblReceiveMessage)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.KeyPreview = True
        Me.LookAndFeel.SkinName = "Dashboard Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "ReceiveFromOffice"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Receive from Office"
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
    Friend WithEvents lblReceiveMessage As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblReceiveList As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnModem As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnRamFlashCard As DevExpress.XtraBars.BarLargeButtonItem
End Class
