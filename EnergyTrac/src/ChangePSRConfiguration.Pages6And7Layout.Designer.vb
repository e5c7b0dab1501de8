Partial Class ChangePSRConfiguration
    Inherits Energy_Trac._Base

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()

        '
        'LabelControl58
        '
        Me.LabelControl58.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl58.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl58.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl58.Location = New System.Drawing.Point(19, 27)
        Me.LabelControl58.Name = "LabelControl58"
        Me.LabelControl58.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl58.TabIndex = 127
        Me.LabelControl58.Text = "1.  Driver location number"
        '
        'tab6
        '
        Me.tab6.Controls.Add(Me.cboPage6_03)
        Me.tab6.Controls.Add(Me.txtPage6_10)
        Me.tab6.Controls.Add(Me.txtPage6_05)
        Me.tab6.Controls.Add(Me.cboPage6_04)
        Me.tab6.Controls.Add(Me.txtPage6_09)
        Me.tab6.Controls.Add(Me.txtPage6_08)
        Me.tab6.Controls.Add(Me.txtPage6_02)
        Me.tab6.Controls.Add(Me.txtPage6_07)
        Me.tab6.Controls.Add(Me.txtPage6_06)
        Me.tab6.Controls.Add(Me.cboPage6_01)
        Me.tab6.Controls.Add(Me.LabelControl59)
        Me.tab6.Controls.Add(Me.LabelControl60)
        Me.tab6.Controls.Add(Me.LabelControl61)
        Me.tab6.Controls.Add(Me.LabelControl62)
        Me.tab6.Controls.Add(Me.LabelControl63)
        Me.tab6.Controls.Add(Me.LabelControl64)
        Me.tab6.Controls.Add(Me.LabelControl65)
        Me.tab6.Controls.Add(Me.LabelControl66)
        Me.tab6.Controls.Add(Me.LabelControl67)
        Me.tab6.Controls.Add(Me.LabelControl68)
        Me.tab6.Name = "tab6"
        Me.tab6.Size = New System.Drawing.Size(781, 449)
        Me.tab6.Text = "Page 6"
        '
        'cboPage6_03
        '
        Me.cboPage6_03.EditValue = "A"
        Me.cboPage6_03.Location = New System.Drawing.Point(706, 92)
        Me.cboPage6_03.MenuManager = Me.BarManager1
        Me.cboPage6_03.Name = "cboPage6_03"
        Me.cboPage6_03.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage6_03.Properties.Appearance.Options.UseFont = True
        Me.cboPage6_03.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage6_03.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboPage6_03.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Down, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), New DevExpress.Utils.SerializableAppearanceObject(), "", Nothing, Nothing, True)})
        Me.cboPage6_03.Properties.Items.AddRange(New Object() {"A", "D"})
        Me.cboPage6_03.Properties.ReadOnly = True
        Me.cboPage6_03.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cboPage6_03.Size = New System.Drawing.Size(47, 24)
        Me.cboPage6_03.TabIndex = 3
        Me.cboPage6_03.Tag = "cons_all_or_drivers"
        '
        'txtPage6_10
        '
        Me.txtPage6_10.EditValue = "C:\ALNOVIK\PSR"
        Me.txtPage6_10.Location = New System.Drawing.Point(443, 330)
        Me.txtPage6_10.MenuManager = Me.BarManager1
        Me.txtPage6_10.Name = "txtPage6_10"
        Me.txtPage6_10.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage6_10.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage6_10.Properties.Appearance.Options.UseFont = True
        Me.txtPage6_10.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage6_10.Properties.AutoHeight = False
        Me.txtPage6_10.Properties.ReadOnly = True
        Me.txtPage6_10.Size = New System.Drawing.Size(310, 25)
        Me.txtPage6_10.TabIndex = 10
        Me.txtPage6_10.Tag = "localrecdir"
        '
        'txtPage6_05
        '
        Me.txtPage6_05.EditValue = ""
        Me.txtPage6_05.Location = New System.Drawing.Point(443, 160)
        Me.txtPage6_05.MenuManager = Me.BarManager1
        Me.txtPage6_05.Name = "txtPage6_05"
        Me.txtPage6_05.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage6_05.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage6_05.Properties.Appearance.Options.UseFont = True
        Me.txtPage6_05.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage6_05.Properties.AutoHeight = False
        Me.txtPage6_05.Properties.ReadOnly = True
        Me.txtPage6_05.Size = New System.Drawing.Size(310, 25)
        Me.txtPage6_05.TabIndex = 5
        Me.txtPage6_05.Tag = "pyrotransconnection"
        '
        'cboPage6_04
        '
        Me.cboPage6_04.EditValue = "Y"
        Me.cboPage6_04.Location = New System.Drawing.Point(706, 126)
        Me.cboPage6_04.MenuManager = Me.BarManager1
        Me.cboPage6_04.Name = "cboPage6_04"
        Me.cboPage6_04.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage6_04.Properties.Appearance.Options.UseFont = True
        Me.cboPage6_04.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage6_04.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboPage6_04.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Down, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), New DevExpress.Utils.SerializableAppearanceObject(), "", Nothing, Nothing, True)})
        Me.cboPage6_04.Properties.Items.AddRange(New Object() {"Y", "N"})
        Me.cboPage6_04.Properties.ReadOnly = True
        Me.cboPage6_04.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cboPage6_04.Size = New System.Drawing.Size(47, 24)
        Me.cboPage6_04.TabIndex = 4
        Me.cboPage6_04.Tag = "use_consol_imp_exp"
        '
        'txtPage6_09
        '
        Me.txtPage6_09.EditValue = "../UPLOAD/"
        Me.txtPage6_09.Location = New System.Drawing.Point(443, 296)
        Me.txtPage6_09.MenuManager = Me.BarManager1
        Me.txtPage6_09.Name = "txtPage6_09"
        Me.txtPage6_09.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage6_09.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage6_09.Properties.Appearance.Options.UseFont = True
        Me.txtPage6_09.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage6_09.Properties.AutoHeight = False
        Me.txtPage6_09.Properties.ReadOnly = True
        Me.txtPage6_09.Size = New System.Drawing.Size(310, 25)
        Me.txtPage6_09.TabIndex = 9
        Me.txtPage6_09.Tag = "remoterecdir"
        '
        'txtPage6_08
        '
        Me.txtPage6_08.EditValue = "C:\ALNOVIK\SEND"
        Me.txtPage6_08.Location = New System.Drawing.Point(443, 262)
        Me.txtPage6_08.MenuManager = Me.BarManager1
        Me.txtPage6_08.Name = "txtPage6_08"
        Me.txtPage6_08.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage6_08.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage6_08.Properties.Appearance.Options.UseFont = True
        Me.txtPage6_08.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage6_08.Properties.AutoHeight = False
        Me.txtPage6_08.Properties.ReadOnly = True
        Me.txtPage6_08.Size = New System.Drawing.Size(310, 25)
        Me.txtPage6_08.TabIndex = 8
        Me.txtPage6_08.Tag = "localsenddir"
        '
        'txtPage6_02
        '
        Me.txtPage6_02.EditValue = "001"
        Me.txtPage6_02.Location = New System.Drawing.Point(706, 58)
        Me.txtPage6_02.MenuManager = Me.BarManager1
        Me.txtPage6_02.Name = "txtPage6_02"
        Me.txtPage6_02.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage6_02.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage6_02.Properties.Appearance.Options.UseFont = True
        Me.txtPage6_02.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage6_02.Properties.AutoHeight = False
        Me.txtPage6_02.Properties.ReadOnly = True
        Me.txtPage6_02.Size = New System.Drawing.Size(47, 25)
        Me.txtPage6_02.TabIndex = 2
        Me.txtPage6_02.Tag = "minor_code"
        '
        'txtPage6_07
        '
        Me.txtPage6_07.EditValue = "../../UPLOAD/"
        Me.txtPage6_07.Location = New System.Drawing.Point(443, 228)
        Me.txtPage6_07.MenuManager = Me.BarManager1
        Me.txtPage6_07.Name = "txtPage6_07"
        Me.txtPage6_07.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage6_07.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage6_07.Properties.Appearance.Options.UseFont = True
        Me.txtPage6_07.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage6_07.Properties.AutoHeight = False
        Me.txtPage6_07.Properties.ReadOnly = True
        Me.txtPage6_07.Size = New System.Drawing.Size(310, 25)
        Me.txtPage6_07.TabIndex = 7
        Me.txtPage6_07.Tag = "remotesenddir"
        '
        'txtPage6_06
        '
        Me.txtPage6_06.EditValue = ""
        Me.txtPage6_06.Location = New System.Drawing.Point(443, 194)
        Me.txtPage6_06.MenuManager = Me.BarManager1
        Me.txtPage6_06.Name = "txtPage6_06"
        Me.txtPage6_06.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage6_06.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage6_06.Properties.Appearance.Options.UseFont = True
        Me.txtPage6_06.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage6_06.Properties.AutoHeight = False
        Me.txtPage6_06.Properties.ReadOnly = True
        Me.txtPage6_06.Size = New System.Drawing.Size(310, 25)
        Me.txtPage6_06.TabIndex = 6
        Me.txtPage6_06.Tag = "pyrotranspwd"
        '
        'cboPage6_01
        '
        Me.cboPage6_01.EditValue = "N"
        Me.cboPage6_01.Location = New System.Drawing.Point(706, 24)
        Me.cboPage6_01.MenuManager = Me.BarManager1
        Me.cboPage6_01.Name = "cboPage6_01"
        Me.cboPage6_01.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage6_01.Properties.Appearance.Options.UseFont = True
        Me.cboPage6_01.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage6_01.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboPage6_01.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Down, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), New DevExpress.Utils.SerializableAppearanceObject(), "", Nothing, Nothing, True)})
        Me.cboPage6_01.Properties.Items.AddRange(New Object() {"Y", "N"})
        Me.cboPage6_01.Properties.ReadOnly = True
        Me.cboPage6_01.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cboPage6_01.Size = New System.Drawing.Size(47, 24)
        Me.cboPage6_01.TabIndex = 1
        Me.cboPage6_01.Tag = "consolodation_switch"
        '
        'LabelControl59
        '
        Me.LabelControl59.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl59.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl59.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl59.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl59.Location = New System.Drawing.Point(19, 333)
        Me.LabelControl59.Name = "LabelControl59"
        Me.LabelControl59.Size = New System.Drawing.Size(418, 21)
        Me.LabelControl59.TabIndex = 161
        Me.LabelControl59.Text = "10. Local receive directory"
        '
        'LabelControl60
        '
        Me.LabelControl60.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl60.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl60.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl60.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl60.Location = New System.Drawing.Point(19, 299)
        Me.LabelControl60.Name = "LabelControl60"
        Me.LabelControl60.Size = New System.Drawing.Size(418, 21)
        Me.LabelControl60.TabIndex = 160
        Me.LabelControl60.Text = "9.  Remote receive directory"
        '
        'LabelControl61
        '
        Me.LabelControl61.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl61.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl61.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl61.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl61.Location = New System.Drawing.Point(19, 265)
        Me.LabelControl61.Name = "LabelControl61"
        Me.LabelControl61.Size = New System.Drawing.Size(418, 21)
        Me.LabelControl61.TabIndex = 159
        Me.LabelControl61.Text = "8.  Local send directory"
        '
        'LabelControl62
        '
        Me.LabelControl62.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl62.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl62.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl62.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl62.Location = New System.Drawing.Point(19, 231)
        Me.LabelControl62.Name = "LabelControl62"
        Me.LabelControl62.Size = New System.Drawing.Size(418, 21)
        Me.LabelControl62.TabIndex = 158
        Me.LabelControl62.Text = "7.  Remote send directory"
        '
        'LabelControl63
        '
        Me.LabelControl63.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl63.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl63.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl63.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl63.Location = New System.Drawing.Point(19, 197)
        Me.LabelControl63.Name = "LabelControl63"
        Me.LabelControl63.Size = New System.Drawing.Size(418, 21)
        Me.LabelControl63.TabIndex = 157
        Me.LabelControl63.Text = "6.  PyroTrans Password"
        '
        'LabelControl64
        '
        Me.LabelControl64.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl64.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl64.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl64.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl64.Location = New System.Drawing.Point(19, 163)
        Me.LabelControl64.Name = "LabelControl64"
        Me.LabelControl64.Size = New System.Drawing.Size(418, 21)
        Me.LabelControl64.TabIndex = 156
        Me.LabelControl64.Text = "5.  PyroTrans Connection String"
        '
        'LabelControl65
        '
        Me.LabelControl65.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl65.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl65.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl65.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl65.Location = New System.Drawing.Point(19, 129)
        Me.LabelControl65.Name = "LabelControl65"
        Me.LabelControl65.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl65.TabIndex = 155
        Me.LabelControl65.Text = "4.  Use Consolidation Conversion to import && export (Y=Both,  N=On Importing dat" & _
    "a only)"
        '
        'LabelControl66
        '
        Me.LabelControl66.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl66.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl66.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl66.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl66.Location = New System.Drawing.Point(19, 95)
        Me.LabelControl66.Name = "LabelControl66"
        Me.LabelControl66.Size = New System.Drawing.Size(418, 21)
        Me.LabelControl66.TabIndex = 154
        Me.LabelControl66.Text = "3.  Consolidate ALL locations or just this Driver"
        '
        'LabelControl67
        '
        Me.LabelControl67.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl67.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl67.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl67.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl67.Location = New System.Drawing.Point(19, 61)
        Me.LabelControl67.Name = "LabelControl67"
        Me.LabelControl67.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl67.TabIndex = 153
        Me.LabelControl67.Text = "2.  Consolidating Department number"
        '
        'LabelControl68
        '
        Me.LabelControl68.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl68.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl68.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl68.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl68.Location = New System.Drawing.Point(19, 27)
        Me.LabelControl68.Name = "LabelControl68"
        Me.LabelControl68.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl68.TabIndex = 152
        Me.LabelControl68.Text = "1.  Consolidate driver’s data in one Department (i.e. all LP drivers in an overall" & _
    " LP Dept.)"
        '
        'tab7
        '
        Me.tab7.Controls.Add(Me.ComboBoxEdit1)
        Me.tab7.Controls.Add(Me.LabelControl90)
        Me.tab7.Controls.Add(Me.cboPage7_07)
        Me.tab7.Controls.Add(Me.cboPage7_06)
        Me.tab7.Controls.Add(Me.txtPage7_02)
        Me.tab7.Controls.Add(Me.txtPage7_01)
        Me.tab7.Controls.Add(Me.cboPage7_11)
        Me.tab7.Controls.Add(Me.cboPage7_10)
        Me.tab7.Controls.Add(Me.cboPage7_09)
        Me.tab7.Controls.Add(Me.cboPage7_08)
        Me.tab7.Controls.Add(Me.txtPage7_05)
        Me.tab7.Controls.Add(Me.txtPage7_04)
        Me.tab7.Controls.Add(Me.txtPage7_03)
        Me.tab7.Controls.Add(Me.LabelControl69)
        Me.tab7.Controls.Add(Me.LabelControl70)
        Me.tab7.Controls.Add(Me.LabelControl71)
        Me.tab7.Controls.Add(Me.LabelControl72)
        Me.tab7.Controls.Add(Me.LabelControl73)
        Me.tab7.Controls.Add(Me.LabelControl74)
        Me.tab7.Controls.Add(Me.LabelControl75)
        Me.tab7.Controls.Add(Me.LabelControl76)
        Me.tab7.Controls.Add(Me.LabelControl77)
        Me.tab7.Controls.Add(Me.LabelControl78)
        Me.tab7.Controls.Add(Me.LabelControl79)
        Me.tab7.Name = "tab7"
        Me.tab7.Size = New System.Drawing.Size(781, 449)
        Me.tab7.Text = "Page 7"
        '
        'ComboBoxEdit1
        '
        Me.ComboBoxEdit1.Location = New System.Drawing.Point(706, 404)
        Me.ComboBoxEdit1.MenuManager = Me.BarManager1
        Me.ComboBoxEdit1.Name = "ComboBoxEdit1"
        Me.ComboBoxEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEdit1.Properties.Appearance.Options.UseFont = True
        Me.ComboBoxEdit1.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEdit1.Properties.AppearanceDropDown.Options.UseFont = True
        Me.ComboBoxEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Down, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), New DevExpress.Utils.SerializableAppearanceObject(), "", Nothing, Nothing, True)})
        Me.ComboBoxEdit1.Properties.Items.AddRange(New Object() {"Y", "N"})
        Me.ComboBoxEdit1.Properties.ReadOnly = True
        Me.ComboBoxEdit1.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.ComboBoxEdit1.Size = New System.Drawing.Size(47, 25)
        Me.ComboBoxEdit1.TabIndex = 138
        Me.ComboBoxEdit1.Tag = "ShowShortCutKey"
        '
        'LabelControl90
        '
        Me.LabelControl90.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl90.Location = New System.Drawing.Point(19, 406)
        Me.LabelControl90.Name = "LabelControl90"
        Me.LabelControl90.Size = New System.Drawing.Size(181, 19)
        Me.LabelControl90.TabIndex = 8
        Me.LabelControl90.Text = "12.  Enable Shortcut Keys"
        '
        'cboPage7_07
        '
        Me.cboPage7_07.EditValue = "P"
        Me.cboPage7_07.Location = New System.Drawing.Point(706, 228)
        Me.cboPage7_07.MenuManager = Me.BarManager1
        Me.cboPage7_07.Name = "cboPage7_07"
        Me.cboPage7_07.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage7_07.Properties.Appearance.Options.UseFont = True
        Me.cboPage7_07.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage7_07.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboPage7_07.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Down, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), New DevExpress.Utils.SerializableAppearanceObject(), "", Nothing, Nothing, True)})
        Me.cboPage7_07.Properties.Items.AddRange(New Object() {"A", "P"})
        Me.cboPage7_07.Properties.ReadOnly = True
        Me.cboPage7_07.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cboPage7_07.Size = New System.Drawing.Size(47, 24)
        Me.cboPage7_07.TabIndex = 7
        Me.cboPage7_07.Tag = "show_all_or_posted"
        '
        'cboPage7_06
        '
        Me.cboPage7_06.EditValue = "G"
        Me.cboPage7_06.Location = New System.Drawing.Point(706, 194)
        Me.cboPage7_06.MenuManager = Me.BarManager1
        Me.cboPage7_06.Name = "cboPage7_06"
        Me.cboPage7_06.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage7_06.Properties.Appearance.Options.UseFont = True
        Me.cboPage7_06.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage7_06.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboPage7_06.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Down, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), New DevExpress.Utils.SerializableAppearanceObject(), "", Nothing, Nothing, True)})
        Me.cboPage7_06.Properties.Items.AddRange(New Object() {"G", "L"})
        Me.cboPage7_06.Properties.ReadOnly = True
        Me.cboPage7_06.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cboPage7_06.Size = New System.Drawing.Size(47, 24)
        Me.cboPage7_06.TabIndex = 6
        Me.cboPage7_06.Tag = "greater_less_limit"
        '
        'txtPage7_02
        '
        Me.txtPage7_02.EditValue = ""
        Me.txtPage7_02.Location = New System.Drawing.Point(706, 58)
        Me.txtPage7_02.MenuManager = Me.BarManager1
        Me.txtPage7_02.Name = "txtPage7_02"
        Me.txtPage7_02.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage7_02.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage7_02.Properties.Appearance.Options.UseFont = True
        Me.txtPage7_02.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage7_02.Properties.AutoHeight = False
        Me.txtPage7_02.Properties.ReadOnly = True
        Me.txtPage7_02.Size = New System.Drawing.Size(47, 25)
        Me.txtPage7_02.TabIndex = 2
        Me.txtPage7_02.Tag = "state_in_ex"
        '
        'txtPage7_01
        '
        Me.txtPage7_01.EditValue = ""
        Me.txtPage7_01.Location = New System.Drawing.Point(665, 24)
        Me.txtPage7_01.MenuManager = Me.BarManager1
        Me.txtPage7_01.Name = "txtPage7_01"
        Me.txtPage7_01.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage7_01.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage7_01.Properties.Appearance.Options.UseFont = True
        Me.txtPage7_01.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage7_01.Properties.AutoHeight = False
        Me.txtPage7_01.Properties.ReadOnly = True
        Me.txtPage7_01.Size = New System.Drawing.Size(88, 25)
        Me.txtPage7_01.TabIndex = 1
        Me.txtPage7_01.Tag = "coopname_in_ex"
        '
        'cboPage7_11
        '
        Me.cboPage7_11.EditValue = "3"
        Me.cboPage7_11.Location = New System.Drawing.Point(706, 364)
        Me.cboPage7_11.MenuManager = Me.BarManager1
        Me.cboPage7_11.Name = "cboPage7_11"
        Me.cboPage7_11.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage7_11.Properties.Appearance.Options.UseFont = True
        Me.cboPage7_11.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage7_11.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboPage7_11.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Down, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), New DevExpress.Utils.SerializableAppearanceObject(), "", Nothing, Nothing, True)})
        Me.cboPage7_11.Properties.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.cboPage7_11.Properties.ReadOnly = True
        Me.cboPage7_11.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cboPage7_11.Size = New System.Drawing.Size(47, 24)
        Me.cboPage7_11.TabIndex = 11
        Me.cboPage7_11.Tag = "set_recent_range"
        '
        'cboPage7_10
        '
        Me.cboPage7_10.EditValue = "N"
        Me.cboPage7_10.Location = New System.Drawing.Point(706, 330)
        Me.cboPage7_10.MenuManager = Me.BarManager1
        Me.cboPage7_10.Name = "cboPage7_10"
        Me.cboPage7_10.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage7_10.Properties.Appearance.Options.UseFont = True
        Me.cboPage7_10.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage7_10.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboPage7_10.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Down, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), New DevExpress.Utils.SerializableAppearanceObject(), "", Nothing, Nothing, True)})
        Me.cboPage7_10.Properties.Items.AddRange(New Object() {"Y", "N"})
        Me.cboPage7_10.Properties.ReadOnly = True
        Me.cboPage7_10.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cboPage7_10.Size = New System.Drawing.Size(47, 24)
        Me.cboPage7_10.TabIndex = 10
        Me.cboPage7_10.Tag = "print_credit_message"
        '
        'cboPage7_09
        '
        Me.cboPage7_09.EditValue = "N"
        Me.cboPage7_09.Location = New System.Drawing.Point(706, 296)
        Me.cboPage7_09.MenuManager = Me.BarManager1
        Me.cboPage7_09.Name = "cboPage7_09"
        Me.cboPage7_09.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage7_09.Properties.Appearance.Options.UseFont = True
        Me.cboPage7_09.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage7_09.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboPage7_09.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Down, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), New DevExpress.Utils.SerializableAppearanceObject(), "", Nothing, Nothing, True)})
        Me.cboPage7_09.Properties.Items.AddRange(New Object() {"Y", "N"})
        Me.cboPage7_09.Properties.ReadOnly = True
        Me.cboPage7_09.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cboPage7_09.Size = New System.Drawing.Size(47, 24)
        Me.cboPage7_09.TabIndex = 9
        Me.cboPage7_09.Tag = "use_other_invoice_type"
        '
        'cboPage7_08
        '
        Me.cboPage7_08.EditValue = "G"
        Me.cboPage7_08.Location = New System.Drawing.Point(706, 262)
        Me.cboPage7_08.MenuManager = Me.BarManager1
        Me.cboPage7_08.Name = "cboPage7_08"
        Me.cboPage7_08.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage7_08.Properties.Appearance.Options.UseFont = True
        Me.cboPage7_08.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage7_08.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboPage7_08.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Down, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), New DevExpress.Utils.SerializableAppearanceObject(), "", Nothing, Nothing, True)})
        Me.cboPage7_08.Properties.Items.AddRange(New Object() {"I", "G"})
        Me.cboPage7_08.Properties.ReadOnly = True
        Me.cboPage7_08.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cboPage7_08.Size = New System.Drawing.Size(47, 24)
        Me.cboPage7_08.TabIndex = 8
        Me.cboPage7_08.Tag = "use_item_or_gl"
        '
        'txtPage7_05
        '
        Me.txtPage7_05.EditValue = ""
        Me.txtPage7_05.Location = New System.Drawing.Point(665, 160)
        Me.txtPage7_05.MenuManager = Me.BarManager1
        Me.txtPage7_05.Name = "txtPage7_05"
        Me.txtPage7_05.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage7_05.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage7_05.Properties.Appearance.Options.UseFont = True
        Me.txtPage7_05.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage7_05.Properties.AutoHeight = False
        Me.txtPage7_05.Properties.ReadOnly = True
        Me.txtPage7_05.Size = New System.Drawing.Size(88, 25)
        Me.txtPage7_05.TabIndex = 5
        Me.txtPage7_05.Tag = "cust_num_limit"

    End Sub

End Class
