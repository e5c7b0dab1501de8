Partial Class InvoiceMeter
    Inherits _Base

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(InvoiceMeter))
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.btnSave = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnUndo = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnClose = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.Bar2 = New DevExpress.XtraBars.Bar()
        Me.BarStaticItem1 = New DevExpress.XtraBars.BarStaticItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.lblGasoline = New DevExpress.XtraEditors.LabelControl()
        Me.txtGasoline = New DevExpress.XtraEditors.TextEdit()
        Me.txtDistillate = New DevExpress.XtraEditors.TextEdit()
        Me.lblDistillate = New DevExpress.XtraEditors.LabelControl()
        Me.picGasoline = New DevExpress.XtraEditors.PictureEdit()
        Me.picDistillate = New DevExpress.XtraEditors.PictureEdit()
        Me.lblGasolinePicture = New DevExpress.XtraEditors.LabelControl()
        Me.lblDistillatePicture = New DevExpress.XtraEditors.LabelControl()
        Me.txtGasolineSummary = New DevExpress.XtraEditors.TextEdit()
        Me.txtDistillateSummary = New DevExpress.XtraEditors.TextEdit()
        Me.lblEmergency = New DevExpress.XtraEditors.LabelControl()
        Me.btnCommand3 = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCommand1 = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCommand2 = New DevExpress.XtraEditors.SimpleButton()
        Me.Label6 = New DevExpress.XtraEditors.LabelControl()
        Me.Label7 = New DevExpress.XtraEditors.LabelControl()
        Me.MSComm1 = New AxMSCommLib.AxMSComm()
        Me.lblMessage = New DevExpress.XtraEditors.LabelControl()
        Me.lblRegisterMessage = New DevExpress.XtraEditors.LabelControl()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGasoline.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDistillate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picGasoline.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picDistillate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGasolineSummary.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDistillateSummary.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MSComm1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BarManager1
        '
        Me.BarManager1.AllowCustomization = False
        Me.BarManager1.AllowQuickCustomization = False
        Me.BarManager1.AllowShowToolbarsPopup = False
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1, Me.Bar2})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnClose, Me.btnSave, Me.btnUndo, Me.BarStaticItem1})
        Me.BarManager1.MaxItemId = 8
        Me.BarManager1.StatusBar = Me.Bar2
        '
        'Bar1
        '
        Me.Bar1.BarItemHorzIndent = 15
        Me.Bar1.BarItemVertIndent = 5
        Me.Bar1.BarName = "Tools"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnSave, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnUndo), New DevExpress.XtraBars.LinkPersistInfo(Me.btnClose, True)})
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
        Me.btnSave.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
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
        'Bar2
        '
        Me.Bar2.BarName = "Custom 3"
        Me.Bar2.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.Bar2.DockCol = 0
        Me.Bar2.DockRow = 0
        Me.Bar2.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.Bar2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarStaticItem1)})
        Me.Bar2.OptionsBar.AllowQuickCustomization = False
        Me.Bar2.OptionsBar.DrawDragBorder = False
        Me.Bar2.OptionsBar.UseWholeRow = True
        Me.Bar2.Text = "Custom 3"
        '
        'BarStaticItem1
        '
        Me.BarStaticItem1.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarStaticItem1.Appearance.Options.UseFont = True
        Me.BarStaticItem1.Id = 7
        Me.BarStaticItem1.Name = "BarStaticItem1"
        Me.BarStaticItem1.TextAlignment = System.Drawing.StringAlignment.Near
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
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 496)
        Me.barDockControlBottom.Size = New System.Drawing.Size(784, 31)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 65)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 431)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(784, 65)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 431)
        '
        'lblGasoline
        '
        Me.lblGasoline.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.lblGasoline.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblGasoline.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblGasoline.Location = New System.Drawing.Point(45, 75)
        Me.lblGasoline.Name = "lblGasoline"
        Me.lblGasoline.Size = New System.Drawing.Size(620, 103)
        Me.lblGasoline.TabIndex = 41
        Me.lblGasoline.Text = "Enter a PRESET for the GASOLINE Register in gallons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Enter 0 or leave blank for n" & _
            "o preset OR" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Enter N to NOT use this Register OR" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Enter X to cancel meter use:"
        '
        'txtGasoline
        '
        Me.txtGasoline.EditValue = ""
        Me.txtGasoline.Location = New System.Drawing.Point(671, 117)
        Me.txtGasoline.MenuManager = Me.BarManager1
        Me.txtGasoline.Name = "txtGasoline"
        Me.txtGasoline.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.txtGasoline.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtGasoline.Properties.Appearance.Options.UseFont = True
        Me.txtGasoline.Properties.Appearance.Options.UseForeColor = True
        Me.txtGasoline.Properties.AutoHeight = False
        Me.txtGasoline.Size = New System.Drawing.Size(99, 30)
        Me.txtGasoline.TabIndex = 0
        '
        'txtDistillate
        '
        Me.txtDistillate.EditValue = ""
        Me.txtDistillate.Location = New System.Drawing.Point(671, 236)
        Me.txtDistillate.MenuManager = Me.BarManager1
        Me.txtDistillate.Name = "txtDistillate"
        Me.txtDistillate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.txtDistillate.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtDistillate.Properties.Appearance.Options.UseFont = True
        Me.txtDistillate.Properties.Appearance.Options.UseForeColor = True
        Me.txtDistillate.Properties.AutoHeight = False
        Me.txtDistillate.Size = New System.Drawing.Size(99, 30)
        Me.txtDistillate.TabIndex = 1
        Me.txtDistillate.Visible = False
        '
        'lblDistillate
        '
        Me.lblDistillate.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.lblDistillate.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblDistillate.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblDistillate.Location = New System.Drawing.Point(45, 200)
        Me.lblDistillate.Name = "lblDistillate"
        Me.lblDistillate.Size = New System.Drawing.Size(620, 103)
        Me.lblDistillate.TabIndex = 51
        Me.lblDistillate.Text = "Enter a PRESET for the DISTILLATE Register in gallons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Enter 0 or leave blank for " & _
            "no preset OR" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Enter N to NOT use this Register OR" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Enter X to cancel meter use:"
        Me.lblDistillate.Visible = False
        '
        'picGasoline
        '
        Me.picGasoline.EditValue = My.Resources.Resources.Gasoline
        Me.picGasoline.Location = New System.Drawing.Point(137, 320)
        Me.picGasoline.MenuManager = Me.BarManager1
        Me.picGasoline.Name = "picGasoline"
        Me.picGasoline.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.picGasoline.Properties.Appearance.Options.UseBackColor = True
        Me.picGasoline.Size = New System.Drawing.Size(88, 63)
        Me.picGasoline.TabIndex = 53
        Me.picGasoline.Visible = False
        '
        'picDistillate
        '
        Me.picDistillate.EditValue = My.Resources.Resources.Gasoline
        Me.picDistillate.Location = New System.Drawing.Point(489, 320)
        Me.picDistillate.MenuManager = Me.BarManager1
        Me.picDistillate.Name = "picDistillate"
        Me.picDistillate.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.picDistillate.Properties.Appearance.Options.UseBackColor = True
        Me.picDistillate.Size = New System.Drawing.Size(88, 63)
        Me.picDistillate.TabIndex = 58
        Me.picDistillate.Visible = False
        '
        'lblGasolinePicture
        '
        Me.lblGasolinePicture.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.lblGasolinePicture.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblGasolinePicture.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblGasolinePicture.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblGasolinePicture.Location = New System.Drawing.Point(45, 295)
        Me.lblGasolinePicture.Name = "lblGasolinePicture"
        Me.lblGasolinePicture.Size = New System.Drawing.Size(280, 26)
        Me.lblGasolinePicture.TabIndex = 59
        Me.lblGasolinePicture.Text = "Gasoline"
        Me.lblGasolinePicture.Visible = False
        '
        'lblDistillatePicture
        '
        Me.lblDistillatePicture.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.lblDistillatePicture.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblDistillatePicture.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblDistillatePicture.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblDistillatePicture.Location = New System.Drawing.Point(474, 295)
        Me.lblDistillatePicture.Name = "lblDistillatePicture"
        Me.lblDistillatePicture.Size = New System.Drawing.Size(115, 26)
        Me.lblDistillatePicture.TabIndex = 60
        Me.lblDistillatePicture.Text = "Distillate"
        Me.lblDistillatePicture.Visible = False
        '
        'txtGasolineSummary
        '
        Me.txtGasolineSummary.EditValue = ""
        Me.txtGasolineSummary.Location = New System.Drawing.Point(137, 420)
        Me.txtGasolineSummary.MenuManager = Me.BarManager1
        Me.txtGasolineSummary.Name = "txtGasolineSummary"
        Me.txtGasolineSummary.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.txtGasolineSummary.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtGasolineSummary.Properties.Appearance.Options.UseFont = True
        Me.txtGasolineSummary.Properties.Appearance.Options.UseForeColor = True
        Me.txtGasolineSummary.Properties.AutoHeight = False
        Me.txtGasolineSummary.Size = New System.Drawing.Size(88, 30)
        Me.txtGasolineSummary.TabIndex = 2
        Me.txtGasolineSummary.Visible = False
        '
        'txtDistillateSummary
        '
        Me.txtDistillateSummary.EditValue = ""
        Me.txtDistillateSummary.Location = New System.Drawing.Point(489, 420)
        Me.txtDistillateSummary.MenuManager = Me.BarManager1
        Me.txtDistillateSummary.Name = "txtDistillateSummary"
        Me.txtDistillateSummary.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.txtDistillateSummary.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtDistillateSummary.Properties.Appearance.Options.UseFont = True
        Me.txtDistillateSummary.Properties.Appearance.Options.UseForeColor = True
        Me.txtDistillateSummary.Properties.AutoHeight = False
        Me.txtDistillateSummary.Size = New System.Drawing.Size(88, 30)
        Me.txtDistillateSummary.TabIndex = 3
        Me.txtDistillateSummary.Visible = False
        '
        'lblEmergency
        '
        Me.lblEmergency.Location = New System.Drawing.Point(621, 330)
        Me.lblEmergency.Name = "lblEmergency"
        Me.lblEmergency.Size = New System.Drawing.Size(82, 13)
        Me.lblEmergency.TabIndex = 65
        Me.lblEmergency.Text = "Emergency STOP"
        Me.lblEmergency.Visible = False
        '
        'btnCommand3
        '
        Me.btnCommand3.Location = New System.Drawing.Point(621, 360)
        Me.btnCommand3.Name = "btnCommand3"
        Me.btnCommand3.Size = New System.Drawing.Size(75, 23)
        Me.btnCommand3.TabIndex = 66
        Me.btnCommand3.Text = "STOP"
        Me.btnCommand3.Visible = False
        '
        'btnCommand1
        '
        Me.btnCommand1.Location = New System.Drawing.Point(217, 171)
        Me.btnCommand1.Name = "btnCommand1"
        Me.btnCommand1.Size = New System.Drawing.Size(75, 23)
        Me.btnCommand1.TabIndex = 67
        Me.btnCommand1.Visible = False
        '
        'btnCommand2
        '
        Me.btnCommand2.Location = New System.Drawing.Point(431, 171)
        Me.btnCommand2.Name = "btnCommand2"
        Me.btnCommand2.Size = New System.Drawing.Size(75, 23)
        Me.btnCommand2.TabIndex = 68
        Me.btnCommand2.Visible = False
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(137, 395)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(66, 13)
        Me.Label6.TabIndex = 69
        Me.Label6.Text = "LabelControl1"
        Me.Label6.Visible = False
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(489, 395)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(66, 13)
        Me.Label7.TabIndex = 70
        Me.Label7.Text = "LabelControl2"
        Me.Label7.Visible = False
        '
        'MSComm1
        '
        Me.MSComm1.Enabled = True
        Me.MSComm1.Location = New System.Drawing.Point(317, 340)
        Me.MSComm1.Name = "MSComm1"
        Me.MSComm1.OcxState = CType(resources.GetObject("MSComm1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.MSComm1.Size = New System.Drawing.Size(38, 38)
        Me.MSComm1.TabIndex = 75
        '
        'lblMessage
        '
        Me.lblMessage.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMessage.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblMessage.Location = New System.Drawing.Point(0, 473)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(784, 23)
        Me.lblMessage.TabIndex = 80
        Me.lblMessage.Text = "LabelControl1"
        '
        'lblRegisterMessage
        '
        Me.lblRegisterMessage.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRegisterMessage.Location = New System.Drawing.Point(301, 266)
        Me.lblRegisterMessage.Name = "lblRegisterMessage"
        Me.lblRegisterMessage.Size = New System.Drawing.Size(205, 23)
        Me.lblRegisterMessage.TabIndex = 85
        Me.lblRegisterMessage.Text = """Register is resetting ..."""
        Me.lblRegisterMessage.Visible = False
        '
        'InvoiceMeter
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 527)
        Me.Controls.Add(Me.lblRegisterMessage)
        Me.Controls.Add(Me.lblMessage)
        Me.Controls.Add(Me.MSComm1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.btnCommand2)
        Me.Controls.Add(Me.btnCommand1)
        Me.Controls.Add(Me.btnCommand3)
        Me.Controls.Add(Me.lblEmergency)
        Me.Controls.Add(Me.txtDistillateSummary)
        Me.Controls.Add(Me.txtGasolineSummary)
        Me.Controls.Add(Me.lblDistillatePicture)
        Me.Controls.Add(Me.lblGasolinePicture)
        Me.Controls.Add(Me.picDistillate)
        Me.Controls.Add(Me.picGasoline)
        Me.Controls.Add(Me.txtDistillate)
        Me.Controls.Add(Me.lblDistillate)
        Me.Controls.Add(Me.txtGasoline)
        Me.Controls.Add(Me.lblGasoline)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.KeyPreview = True
        Me.LookAndFeel.SkinName = "Dashboard Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "InvoiceMeter"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Meter Interface Control"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGasoline.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDistillate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picGasoline.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picDistillate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGasolineSummary.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDistillateSummary.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MSComm1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
