<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Customer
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
        Me.btnAccept = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.lblDetail = New DevExpress.XtraEditors.LabelControl()
        Me.lblARSummary = New DevExpress.XtraEditors.LabelControl()
        Me.grpPayment = New DevExpress.XtraEditors.GroupControl()
        Me.lblAmount = New DevExpress.XtraEditors.LabelControl()
        Me.txtAmount = New DevExpress.XtraEditors.TextEdit()
        Me.lblPaymentType = New DevExpress.XtraEditors.LabelControl()
        Me.cboPaymentType = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblCheckCardNo = New DevExpress.XtraEditors.LabelControl()
        Me.txtCheckCardNo = New DevExpress.XtraEditors.TextEdit()
        Me.lblDiscount = New DevExpress.XtraEditors.LabelControl()
        Me.txtDiscount = New DevExpress.XtraEditors.TextEdit()
        Me.lblDistribution = New DevExpress.XtraEditors.LabelControl()
        Me.txtDistribution = New DevExpress.XtraEditors.TextEdit()
        Me.lblTerms = New DevExpress.XtraEditors.LabelControl()
        Me.txtTerms = New DevExpress.XtraEditors.TextEdit()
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
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnClose, Me.btnAccept})
        Me.BarManager1.MaxItemId = 2
        '
        'Bar1
        '
        Me.Bar1.BarItemHorzIndent = 15
        Me.Bar1.BarItemVertIndent = 5
        Me.Bar1.BarName = "Tools"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnClose), New DevExpress.XtraBars.LinkPersistInfo(Me.btnAccept)})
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
        'btnAccept
        '
        Me.btnAccept.Caption = "Accept Payment"
        Me.btnAccept.Id = 1
        Me.btnAccept.LargeGlyph = My.Resources.Resources.Save
        Me.btnAccept.Name = "btnAccept"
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
        Me.lblTitle.Text = "Customer"
        '
        'lblDetail
        '
        Me.lblDetail.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.lblDetail.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblDetail.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblDetail.Location = New System.Drawing.Point(24, 122)
        Me.lblDetail.Name = "lblDetail"
        Me.lblDetail.Size = New System.Drawing.Size(360, 200)
        Me.lblDetail.TabIndex = 5
        '
        'lblARSummary
        '
        Me.lblARSummary.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.lblARSummary.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblARSummary.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblARSummary.Location = New System.Drawing.Point(400, 122)
        Me.lblARSummary.Name = "lblARSummary"
        Me.lblARSummary.Size = New System.Drawing.Size(360, 200)
        Me.lblARSummary.TabIndex = 6
        '
        'grpPayment
        '
        Me.grpPayment.Controls.Add(Me.lblAmount)
        Me.grpPayment.Controls.Add(Me.txtAmount)
        Me.grpPayment.Controls.Add(Me.lblPaymentType)
        Me.grpPayment.Controls.Add(Me.cboPaymentType)
        Me.grpPayment.Controls.Add(Me.lblCheckCardNo)
        Me.grpPayment.Controls.Add(Me.txtCheckCardNo)
        Me.grpPayment.Controls.Add(Me.lblDiscount)
        Me.grpPayment.Controls.Add(Me.txtDiscount)
        Me.grpPayment.Controls.Add(Me.lblDistribution)
        Me.grpPayment.Controls.Add(Me.txtDistribution)
        Me.grpPayment.Controls.Add(Me.lblTerms)
        Me.grpPayment.Controls.Add(Me.txtTerms)
        Me.grpPayment.Location = New System.Drawing.Point(24, 330)
        Me.grpPayment.Name = "grpPayment"
        Me.grpPayment.Size = New System.Drawing.Size(736, 180)
        Me.grpPayment.TabIndex = 0
        Me.grpPayment.Text = "Payment"
        '
        'lblAmount
        '
        Me.lblAmount.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.lblAmount.Location = New System.Drawing.Point(12, 33)
        Me.lblAmount.Name = "lblAmount"
        Me.lblAmount.Size = New System.Drawing.Size(140, 19)
        Me.lblAmount.Text = "Amount Received:"
        '
        'txtAmount
        '
        Me.txtAmount.Location = New System.Drawing.Point(162, 30)
        Me.txtAmount.Name = "txtAmount"
        Me.txtAmount.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtAmount.Size = New System.Drawing.Size(190, 26)
        Me.txtAmount.TabIndex = 0
        '
        'lblPaymentType
        '
        Me.lblPaymentType.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.lblPaymentType.Location = New System.Drawing.Point(12, 68)
        Me.lblPaymentType.Name = "lblPaymentType"
        Me.lblPaymentType.Size = New System.Drawing.Size(140, 19)
        Me.lblPaymentType.Text = "Payment Type:"
        '
        'cboPaymentType
        '
        Me.cboPaymentType.Location = New System.Drawing.Point(162, 65)
        Me.cboPaymentType.Name = "cboPaymentType"
        Me.cboPaymentType.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.cboPaymentType.Size = New System.Drawing.Size(190, 26)
        Me.cboPaymentType.TabIndex = 1
        '
        'lblCheckCardNo
        '
        Me.lblCheckCardNo.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.lblCheckCardNo.Location = New System.Drawing.Point(12, 103)
        Me.lblCheckCardNo.Name = "lblCheckCardNo"
        Me.lblCheckCardNo.Size = New System.Drawing.Size(140, 19)
        Me.lblCheckCardNo.Text = "Check/Card #:"
        '
        'txtCheckCardNo
        '
        Me.txtCheckCardNo.Location = New System.Drawing.Point(162, 100)
        Me.txtCheckCardNo.Name = "txtCheckCardNo"
        Me.txtCheckCardNo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtCheckCardNo.Size = New System.Drawing.Size(190, 26)
        Me.txtCheckCardNo.TabIndex = 2
        '
        'lblDiscount
        '
        Me.lblDiscount.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.lblDiscount.Location = New System.Drawing.Point(380, 33)
        Me.lblDiscount.Name = "lblDiscount"
        Me.lblDiscount.Size = New System.Drawing.Size(140, 19)
        Me.lblDiscount.Text = "Discount:"
        '
        'txtDiscount
        '
        Me.txtDiscount.Location = New System.Drawing.Point(530, 30)
        Me.txtDiscount.Name = "txtDiscount"
        Me.txtDiscount.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtDiscount.Size = New System.Drawing.Size(190, 26)
        Me.txtDiscount.TabIndex = 3
        '
        'lblDistribution
        '
        Me.lblDistribution.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.lblDistribution.Location = New System.Drawing.Point(380, 68)
        Me.lblDistribution.Name = "lblDistribution"
        Me.lblDistribution.Size = New System.Drawing.Size(140, 19)
        Me.lblDistribution.Text = "Department:"
        '
        'txtDistribution
        '
        Me.txtDistribution.Location = New System.Drawing.Point(530, 65)
        Me.txtDistribution.Name = "txtDistribution"
        Me.txtDistribution.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtDistribution.Size = New System.Drawing.Size(190, 26)
        Me.txtDistribution.TabIndex = 4
        '
        'lblTerms
        '
        Me.lblTerms.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.lblTerms.Location = New System.Drawing.Point(380, 103)
        Me.lblTerms.Name = "lblTerms"
        Me.lblTerms.Size = New System.Drawing.Size(140, 19)
        Me.lblTerms.Text = "Terms:"
        '
        'txtTerms
        '
        Me.txtTerms.Location = New System.Drawing.Point(530, 100)
        Me.txtTerms.Name = "txtTerms"
        Me.txtTerms.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtTerms.Size = New System.Drawing.Size(190, 26)
        Me.txtTerms.TabIndex = 5
        Me.cboPaymentType.Properties.Items.AddRange(New Object() {"Cash", "Check", "Credit Card"})
        Me.cboPaymentType.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'Customer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 527)
        Me.Controls.Add(Me.grpPayment)
        Me.Controls.Add(Me.lblARSummary)
        Me.Controls.Add(Me.lblDetail)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.KeyPreview = True
        LookAndFeel.SkinName = "Dashboard Blue"
        LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "Customer"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Customer"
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
    Friend WithEvents btnAccept As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents lblDetail As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblARSummary As DevExpress.XtraEditors.LabelControl
    Friend WithEvents grpPayment As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblAmount As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtAmount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblPaymentType As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboPaymentType As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblCheckCardNo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCheckCardNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblDiscount As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDiscount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblDistribution As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDistribution As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblTerms As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtTerms As DevExpress.XtraEditors.TextEdit
End Class
