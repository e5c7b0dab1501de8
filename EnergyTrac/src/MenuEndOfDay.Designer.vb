<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MenuEndOfDay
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
        Me.btnPrintSalesJournal = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCloseDay = New DevExpress.XtraEditors.SimpleButton()
        Me.btnTransfersReport = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCloseMonth = New DevExpress.XtraEditors.SimpleButton()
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
        'lblTitle
        '
        Me.lblTitle.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.lblTitle.Location = New System.Drawing.Point(24, 89)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(300, 23)
        Me.lblTitle.TabIndex = 4
        Me.lblTitle.Text = "End of Day Procedures"
        '
        'btnPrintSalesJournal
        '
        Me.btnPrintSalesJournal.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.btnPrintSalesJournal.Appearance.Options.UseFont = True
        Me.btnPrintSalesJournal.Appearance.Options.UseTextOptions = True
        Me.btnPrintSalesJournal.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnPrintSalesJournal.Location = New System.Drawing.Point(24, 140)
        Me.btnPrintSalesJournal.LookAndFeel.SkinName = "Office Silver"
        Me.btnPrintSalesJournal.Name = "btnPrintSalesJournal"
        Me.btnPrintSalesJournal.Size = New System.Drawing.Size(347, 57)
        Me.btnPrintSalesJournal.TabIndex = 5
        Me.btnPrintSalesJournal.TabStop = False
        Me.btnPrintSalesJournal.Text = "  Print Daily Sales Journal"
        '
        'btnCloseDay
        '
        Me.btnCloseDay.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.btnCloseDay.Appearance.Options.UseFont = True
        Me.btnCloseDay.Appearance.Options.UseTextOptions = True
        Me.btnCloseDay.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnCloseDay.Location = New System.Drawing.Point(24, 210)
        Me.btnCloseDay.LookAndFeel.SkinName = "Office Silver"
        Me.btnCloseDay.Name = "btnCloseDay"
        Me.btnCloseDay.Size = New System.Drawing.Size(347, 57)
        Me.btnCloseDay.TabIndex = 6
        Me.btnCloseDay.TabStop = False
        Me.btnCloseDay.Text = "  Close Current Day Business"
        '
        'btnTransfersReport
        '
        Me.btnTransfersReport.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.btnTransfersReport.Appearance.Options.UseFont = True
        Me.btnTransfersReport.Appearance.Options.UseTextOptions = True
        Me.btnTransfersReport.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnTransfersReport.Location = New System.Drawing.Point(24, 280)
        Me.btnTransfersReport.LookAndFeel.SkinName = "Office Silver"
        Me.btnTransfersReport.Name = "btnTransfersReport"
        Me.btnTransfersReport.Size = New System.Drawing.Size(347, 57)
        Me.btnTransfersReport.TabIndex = 7
        Me.btnTransfersReport.TabStop = False
        Me.btnTransfersReport.Text = "  Inter-Company Transfers Report"
        '
        'btnCloseMonth
        '
        Me.btnCloseMonth.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.btnCloseMonth.Appearance.Options.UseFont = True
        Me.btnCloseMonth.Appearance.Options.UseTextOptions = True
        Me.btnCloseMonth.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnCloseMonth.Location = New System.Drawing.Point(24, 350)
        Me.btnCloseMonth.LookAndFeel.SkinName = "Office Silver"
        Me.btnCloseMonth.Name = "btnCloseMonth"
        Me.btnCloseMonth.Size = New System.Drawing.Size(347, 57)
        Me.btnCloseMonth.TabIndex = 8
        Me.btnCloseMonth.TabStop = False
        Me.btnCloseMonth.Text = "  Close Current Month Business"
        '
        'MenuEndOfDay
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 527)
        Me.Controls.Add(Me.btnPrintSalesJournal)
        Me.Controls.Add(Me.btnCloseDay)
        Me.Controls.Add(Me.btnTransfersReport)
        Me.Controls.Add(Me.btnCloseMonth)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.KeyPreview = True
        LookAndFeel.SkinName = "Dashboard Blue"
        LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "MenuEndOfDay"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "End of Day Procedures"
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
    Friend WithEvents btnPrintSalesJournal As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCloseDay As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnTransfersReport As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCloseMonth As DevExpress.XtraEditors.SimpleButton
End Class
