<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class About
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(About))
        Me.lblCopyright = New DevExpress.XtraEditors.LabelControl()
        Me.lblEnergyTrac = New DevExpress.XtraEditors.LabelControl()
        Me.lblWarning = New DevExpress.XtraEditors.LabelControl()
        Me.btnOK = New DevExpress.XtraEditors.SimpleButton()
        Me.lblversion = New DevExpress.XtraEditors.LabelControl()
        Me.SuspendLayout()
        '
        'lblCopyright
        '
        Me.lblCopyright.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.lblCopyright.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblCopyright.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblCopyright.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCopyright.Location = New System.Drawing.Point(12, 90)
        Me.lblCopyright.Name = "lblCopyright"
        Me.lblCopyright.Size = New System.Drawing.Size(475, 23)
        Me.lblCopyright.TabIndex = 41
        Me.lblCopyright.Text = "Copyright © braneTra, LLC"
        '
        'lblEnergyTrac
        '
        Me.lblEnergyTrac.Appearance.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.lblEnergyTrac.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblEnergyTrac.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblEnergyTrac.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblEnergyTrac.Location = New System.Drawing.Point(12, 18)
        Me.lblEnergyTrac.Name = "lblEnergyTrac"
        Me.lblEnergyTrac.Size = New System.Drawing.Size(475, 34)
        Me.lblEnergyTrac.TabIndex = 59
        Me.lblEnergyTrac.Text = "Energy Trac"
        '
        'lblWarning
        '
        Me.lblWarning.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.lblWarning.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblWarning.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblWarning.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblWarning.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblWarning.Location = New System.Drawing.Point(40, 122)
        Me.lblWarning.Name = "lblWarning"
        Me.lblWarning.Size = New System.Drawing.Size(432, 91)
        Me.lblWarning.TabIndex = 61
        Me.lblWarning.Text = resources.GetString("lblWarning.Text")
        '
        'btnOK
        '
        Me.btnOK.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.btnOK.Appearance.Options.UseFont = True
        Me.btnOK.Location = New System.Drawing.Point(194, 220)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(103, 44)
        Me.btnOK.TabIndex = 62
        Me.btnOK.Text = "Ok"
        '
        'lblversion
        '
        Me.lblversion.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.lblversion.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblversion.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblversion.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblversion.Location = New System.Drawing.Point(18, 55)
        Me.lblversion.Name = "lblversion"
        Me.lblversion.Size = New System.Drawing.Size(475, 23)
        Me.lblversion.TabIndex = 63
        Me.lblversion.Text = "Version :"
        '
        'About
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(505, 280)
        Me.Controls.Add(Me.lblversion)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.lblWarning)
        Me.Controls.Add(Me.lblEnergyTrac)
        Me.Controls.Add(Me.lblCopyright)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        LookAndFeel.SkinName = "Dashboard Blue"
        LookAndFeel.UseDefaultLookAndFeel = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "About"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "About Energy Trac"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblCopyright As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblEnergyTrac As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblWarning As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnOK As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblversion As DevExpress.XtraEditors.LabelControl
End Class
