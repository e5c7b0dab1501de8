<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ClearET
    Inherits DevExpress.XtraEditors.XtraForm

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ClearET))
        Me.chkTransFiles = New DevExpress.XtraEditors.CheckEdit
        Me.chkDbHistory = New DevExpress.XtraEditors.CheckEdit
        Me.btnClear = New DevExpress.XtraEditors.SimpleButton
        CType(Me.chkTransFiles.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDbHistory.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'chkTransFiles
        '
        Me.chkTransFiles.EditValue = True
        Me.chkTransFiles.Location = New System.Drawing.Point(77, 50)
        Me.chkTransFiles.Name = "chkTransFiles"
        Me.chkTransFiles.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkTransFiles.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.chkTransFiles.Properties.Appearance.Options.UseBackColor = True
        Me.chkTransFiles.Properties.Appearance.Options.UseFont = True
        Me.chkTransFiles.Properties.AutoHeight = False
        Me.chkTransFiles.Properties.Caption = "Remove Print and Transfer Files"
        Me.chkTransFiles.Size = New System.Drawing.Size(282, 27)
        Me.chkTransFiles.TabIndex = 1
        Me.chkTransFiles.Tag = ""
        '
        'chkDbHistory
        '
        Me.chkDbHistory.EditValue = True
        Me.chkDbHistory.Location = New System.Drawing.Point(77, 98)
        Me.chkDbHistory.Name = "chkDbHistory"
        Me.chkDbHistory.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkDbHistory.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.chkDbHistory.Properties.Appearance.Options.UseBackColor = True
        Me.chkDbHistory.Properties.Appearance.Options.UseFont = True
        Me.chkDbHistory.Properties.AutoHeight = False
        Me.chkDbHistory.Properties.Caption = "Remove Database History Files"
        Me.chkDbHistory.Size = New System.Drawing.Size(282, 27)
        Me.chkDbHistory.TabIndex = 2
        Me.chkDbHistory.Tag = ""
        '
        'btnClear
        '
        Me.btnClear.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.btnClear.Appearance.Options.UseFont = True
        Me.btnClear.Location = New System.Drawing.Point(147, 157)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(103, 44)
        Me.btnClear.TabIndex = 63
        Me.btnClear.Text = "Clear"
        '
        'Appearance
        '
        Me.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseForeColor = True
        '
        'ClearET
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(428, 250)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.chkDbHistory)
        Me.Controls.Add(Me.chkTransFiles)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.LookAndFeel.SkinName = "Dashboard Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ClearET"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ClearET"
        CType(Me.chkTransFiles.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDbHistory.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents chkTransFiles As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkDbHistory As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents btnClear As DevExpress.XtraEditors.SimpleButton
End Class
