<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DBMigration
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DBMigration))
        Me.btnMigrate = New DevExpress.XtraEditors.SimpleButton()
        Me.btnLog = New DevExpress.XtraEditors.SimpleButton()
        Me.lblTo = New DevExpress.XtraEditors.LabelControl()
        Me.lblToData = New DevExpress.XtraEditors.LabelControl()
        Me.lblFrom = New DevExpress.XtraEditors.LabelControl()
        Me.lkpDataSource = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblDataSource = New DevExpress.XtraEditors.LabelControl()
        Me.lblDB = New DevExpress.XtraEditors.LabelControl()
        Me.lkpDatabase = New DevExpress.XtraEditors.LookUpEdit()
        Me.MarqueeProgressBarControl1 = New DevExpress.XtraEditors.MarqueeProgressBarControl()
        Me.lblFromData = New DevExpress.XtraEditors.LabelControl()
        CType(Me.lkpDataSource.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lkpDatabase.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MarqueeProgressBarControl1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnMigrate
        '
        Me.btnMigrate.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMigrate.Appearance.Options.UseFont = True
        Me.btnMigrate.Location = New System.Drawing.Point(343, 171)
        Me.btnMigrate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnMigrate.Name = "btnMigrate"
        Me.btnMigrate.Size = New System.Drawing.Size(87, 26)
        Me.btnMigrate.TabIndex = 0
        Me.btnMigrate.Text = "Migrate Data"
        '
        'btnLog
        '
        Me.btnLog.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLog.Appearance.Options.UseFont = True
        Me.btnLog.Location = New System.Drawing.Point(228, 171)
        Me.btnLog.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnLog.Name = "btnLog"
        Me.btnLog.Size = New System.Drawing.Size(87, 26)
        Me.btnLog.TabIndex = 1
        Me.btnLog.Text = "View Log"
        '
        'lblTo
        '
        Me.lblTo.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTo.Location = New System.Drawing.Point(21, 99)
        Me.lblTo.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblTo.Name = "lblTo"
        Me.lblTo.Size = New System.Drawing.Size(67, 16)
        Me.lblTo.TabIndex = 2
        Me.lblTo.Text = "Migrate To:"
        '
        'lblToData
        '
        Me.lblToData.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblToData.Location = New System.Drawing.Point(106, 99)
        Me.lblToData.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblToData.Name = "lblToData"
        Me.lblToData.Size = New System.Drawing.Size(0, 16)
        Me.lblToData.TabIndex = 3
        '
        'lblFrom
        '
        Me.lblFrom.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFrom.Location = New System.Drawing.Point(21, 26)
        Me.lblFrom.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblFrom.Name = "lblFrom"
        Me.lblFrom.Size = New System.Drawing.Size(82, 16)
        Me.lblFrom.TabIndex = 4
        Me.lblFrom.Text = "Migrate From:"
        '
        'lkpDataSource
        '
        Me.lkpDataSource.Location = New System.Drawing.Point(190, 23)
        Me.lkpDataSource.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lkpDataSource.Name = "lkpDataSource"
        Me.lkpDataSource.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lkpDataSource.Properties.Appearance.Options.UseFont = True
        Me.lkpDataSource.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lkpDataSource.Properties.NullText = ""
        Me.lkpDataSource.Size = New System.Drawing.Size(240, 22)
        Me.lkpDataSource.TabIndex = 5
        '
        'lblDataSource
        '
        Me.lblDataSource.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDataSource.Location = New System.Drawing.Point(114, 26)
        Me.lblDataSource.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblDataSource.Name = "lblDataSource"
        Me.lblDataSource.Size = New System.Drawing.Size(70, 16)
        Me.lblDataSource.TabIndex = 6
        Me.lblDataSource.Text = "Data Source"
        '
        'lblDB
        '
        Me.lblDB.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDB.Location = New System.Drawing.Point(114, 71)
        Me.lblDB.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblDB.Name = "lblDB"
        Me.lblDB.Size = New System.Drawing.Size(53, 16)
        Me.lblDB.TabIndex = 8
        Me.lblDB.Text = "Database"
        '
        'lkpDatabase
        '
        Me.lkpDatabase.Location = New System.Drawing.Point(190, 67)
        Me.lkpDatabase.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lkpDatabase.Name = "lkpDatabase"
        Me.lkpDatabase.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lkpDatabase.Properties.Appearance.Options.UseFont = True
        Me.lkpDatabase.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lkpDatabase.Properties.NullText = ""
        Me.lkpDatabase.Size = New System.Drawing.Size(240, 22)
        Me.lkpDatabase.TabIndex = 7
        '
        'MarqueeProgressBarControl1
        '
        Me.MarqueeProgressBarControl1.EditValue = 0
        Me.MarqueeProgressBarControl1.Location = New System.Drawing.Point(21, 204)
        Me.MarqueeProgressBarControl1.Name = "MarqueeProgressBarControl1"
        Me.MarqueeProgressBarControl1.Size = New System.Drawing.Size(411, 27)
        Me.MarqueeProgressBarControl1.TabIndex = 9
        Me.MarqueeProgressBarControl1.Visible = False
        '
        'lblFromData
        '
        Me.lblFromData.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFromData.Location = New System.Drawing.Point(114, 26)
        Me.lblFromData.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblFromData.Name = "lblFromData"
        Me.lblFromData.Size = New System.Drawing.Size(0, 16)
        Me.lblFromData.TabIndex = 10
        Me.lblFromData.Visible = False
        '
        'DBMigration
        '
        Me.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(451, 246)
        Me.Controls.Add(Me.lblFromData)
        Me.Controls.Add(Me.MarqueeProgressBarControl1)
        Me.Controls.Add(Me.lblDB)
        Me.Controls.Add(Me.lkpDatabase)
        Me.Controls.Add(Me.lblDataSource)
        Me.Controls.Add(Me.lkpDataSource)
        Me.Controls.Add(Me.lblFrom)
        Me.Controls.Add(Me.lblToData)
        Me.Controls.Add(Me.lblTo)
        Me.Controls.Add(Me.btnLog)
        Me.Controls.Add(Me.btnMigrate)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.LookAndFeel.SkinName = "Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "DBMigration"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Migration Tool"
        CType(Me.lkpDataSource.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lkpDatabase.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MarqueeProgressBarControl1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnMigrate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnLog As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblTo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblToData As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblFrom As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lkpDataSource As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblDataSource As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDB As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lkpDatabase As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents MarqueeProgressBarControl1 As DevExpress.XtraEditors.MarqueeProgressBarControl
    Friend WithEvents lblFromData As DevExpress.XtraEditors.LabelControl

End Class
