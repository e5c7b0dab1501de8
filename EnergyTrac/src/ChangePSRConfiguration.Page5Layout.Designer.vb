Partial Class ChangePSRConfiguration
    Inherits Energy_Trac._Base

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim SerializableAppearanceObject49 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject50 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject51 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject52 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject53 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        'LabelControl40
        '
        Me.LabelControl40.Name = "LabelControl40"
        Me.LabelControl40.Size = New System.Drawing.Size(566, 21)
        Me.LabelControl40.TabIndex = 176
        Me.LabelControl40.Text = "8.  Special Petroleum Item Number 8"
        '
        'txtSpecialPetroleumItemNumber7
        '
        Me.txtSpecialPetroleumItemNumber7.EditValue = ""
        Me.txtSpecialPetroleumItemNumber7.Location = New System.Drawing.Point(591, 228)
        Me.txtSpecialPetroleumItemNumber7.MenuManager = Me.BarManager1
        Me.txtSpecialPetroleumItemNumber7.Name = "txtSpecialPetroleumItemNumber7"
        Me.txtSpecialPetroleumItemNumber7.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtSpecialPetroleumItemNumber7.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtSpecialPetroleumItemNumber7.Properties.Appearance.Options.UseFont = True
        Me.txtSpecialPetroleumItemNumber7.Properties.Appearance.Options.UseForeColor = True
        Me.txtSpecialPetroleumItemNumber7.Properties.AutoHeight = False
        Me.txtSpecialPetroleumItemNumber7.Properties.ReadOnly = True
        Me.txtSpecialPetroleumItemNumber7.Size = New System.Drawing.Size(162, 25)
        Me.txtSpecialPetroleumItemNumber7.TabIndex = 7
        Me.txtSpecialPetroleumItemNumber7.Tag = "special_petro_item7"
        '
        'LabelControl41
        '
        Me.LabelControl41.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl41.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl41.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl41.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl41.Location = New System.Drawing.Point(19, 231)
        Me.LabelControl41.Name = "LabelControl41"
        Me.LabelControl41.Size = New System.Drawing.Size(566, 21)
        Me.LabelControl41.TabIndex = 174
        Me.LabelControl41.Text = "7.  Special Petroleum Item Number 7"
        '
        'txtSpecialPetroleumItemNumber6
        '
        Me.txtSpecialPetroleumItemNumber6.EditValue = ""
        Me.txtSpecialPetroleumItemNumber6.Location = New System.Drawing.Point(591, 194)
        Me.txtSpecialPetroleumItemNumber6.MenuManager = Me.BarManager1
        Me.txtSpecialPetroleumItemNumber6.Name = "txtSpecialPetroleumItemNumber6"
        Me.txtSpecialPetroleumItemNumber6.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtSpecialPetroleumItemNumber6.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtSpecialPetroleumItemNumber6.Properties.Appearance.Options.UseFont = True
        Me.txtSpecialPetroleumItemNumber6.Properties.Appearance.Options.UseForeColor = True
        Me.txtSpecialPetroleumItemNumber6.Properties.AutoHeight = False
        Me.txtSpecialPetroleumItemNumber6.Properties.ReadOnly = True
        Me.txtSpecialPetroleumItemNumber6.Size = New System.Drawing.Size(162, 25)
        Me.txtSpecialPetroleumItemNumber6.TabIndex = 6
        Me.txtSpecialPetroleumItemNumber6.Tag = "special_petro_item6"
        '
        'txtSpecialPetroleumItemNumber5
        '
        Me.txtSpecialPetroleumItemNumber5.EditValue = ""
        Me.txtSpecialPetroleumItemNumber5.Location = New System.Drawing.Point(591, 160)
        Me.txtSpecialPetroleumItemNumber5.MenuManager = Me.BarManager1
        Me.txtSpecialPetroleumItemNumber5.Name = "txtSpecialPetroleumItemNumber5"
        Me.txtSpecialPetroleumItemNumber5.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtSpecialPetroleumItemNumber5.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtSpecialPetroleumItemNumber5.Properties.Appearance.Options.UseFont = True
        Me.txtSpecialPetroleumItemNumber5.Properties.Appearance.Options.UseForeColor = True
        Me.txtSpecialPetroleumItemNumber5.Properties.AutoHeight = False
        Me.txtSpecialPetroleumItemNumber5.Properties.ReadOnly = True
        Me.txtSpecialPetroleumItemNumber5.Size = New System.Drawing.Size(162, 25)
        Me.txtSpecialPetroleumItemNumber5.TabIndex = 5
        Me.txtSpecialPetroleumItemNumber5.Tag = "special_petro_item5"
        '
        'LabelControl42
        '
        Me.LabelControl42.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl42.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl42.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl42.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl42.Location = New System.Drawing.Point(19, 197)
        Me.LabelControl42.Name = "LabelControl42"
        Me.LabelControl42.Size = New System.Drawing.Size(566, 21)
        Me.LabelControl42.TabIndex = 171
        Me.LabelControl42.Text = "6.  Special Petroleum Item Number 6"
        '
        'LabelControl43
        '
        Me.LabelControl43.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl43.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl43.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl43.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl43.Location = New System.Drawing.Point(19, 163)
        Me.LabelControl43.Name = "LabelControl43"
        Me.LabelControl43.Size = New System.Drawing.Size(566, 21)
        Me.LabelControl43.TabIndex = 170
        Me.LabelControl43.Text = "5.  Special Petroleum Item Number 5"
        '
        'txtSpecialPetroleumItemNumber4
        '
        Me.txtSpecialPetroleumItemNumber4.EditValue = ""
        Me.txtSpecialPetroleumItemNumber4.Location = New System.Drawing.Point(591, 126)
        Me.txtSpecialPetroleumItemNumber4.MenuManager = Me.BarManager1
        Me.txtSpecialPetroleumItemNumber4.Name = "txtSpecialPetroleumItemNumber4"
        Me.txtSpecialPetroleumItemNumber4.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtSpecialPetroleumItemNumber4.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtSpecialPetroleumItemNumber4.Properties.Appearance.Options.UseFont = True
        Me.txtSpecialPetroleumItemNumber4.Properties.Appearance.Options.UseForeColor = True
        Me.txtSpecialPetroleumItemNumber4.Properties.AutoHeight = False
        Me.txtSpecialPetroleumItemNumber4.Properties.ReadOnly = True
        Me.txtSpecialPetroleumItemNumber4.Size = New System.Drawing.Size(162, 25)
        Me.txtSpecialPetroleumItemNumber4.TabIndex = 4
        Me.txtSpecialPetroleumItemNumber4.Tag = "special_petro_item4"
        '
        'txtSpecialPetroleumItemNumber3
        '
        Me.txtSpecialPetroleumItemNumber3.EditValue = ""
        Me.txtSpecialPetroleumItemNumber3.Location = New System.Drawing.Point(591, 92)
        Me.txtSpecialPetroleumItemNumber3.MenuManager = Me.BarManager1
        Me.txtSpecialPetroleumItemNumber3.Name = "txtSpecialPetroleumItemNumber3"
        Me.txtSpecialPetroleumItemNumber3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtSpecialPetroleumItemNumber3.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtSpecialPetroleumItemNumber3.Properties.Appearance.Options.UseFont = True
        Me.txtSpecialPetroleumItemNumber3.Properties.Appearance.Options.UseForeColor = True
        Me.txtSpecialPetroleumItemNumber3.Properties.AutoHeight = False
        Me.txtSpecialPetroleumItemNumber3.Properties.ReadOnly = True
        Me.txtSpecialPetroleumItemNumber3.Size = New System.Drawing.Size(162, 25)
        Me.txtSpecialPetroleumItemNumber3.TabIndex = 3
        Me.txtSpecialPetroleumItemNumber3.Tag = "special_petro_item3"
        '
        'txtSpecialPetroleumItemNumber2
        '
        Me.txtSpecialPetroleumItemNumber2.EditValue = ""
        Me.txtSpecialPetroleumItemNumber2.Location = New System.Drawing.Point(591, 58)
        Me.txtSpecialPetroleumItemNumber2.MenuManager = Me.BarManager1
        Me.txtSpecialPetroleumItemNumber2.Name = "txtSpecialPetroleumItemNumber2"
        Me.txtSpecialPetroleumItemNumber2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtSpecialPetroleumItemNumber2.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtSpecialPetroleumItemNumber2.Properties.Appearance.Options.UseFont = True
        Me.txtSpecialPetroleumItemNumber2.Properties.Appearance.Options.UseForeColor = True
        Me.txtSpecialPetroleumItemNumber2.Properties.AutoHeight = False
        Me.txtSpecialPetroleumItemNumber2.Properties.ReadOnly = True
        Me.txtSpecialPetroleumItemNumber2.Size = New System.Drawing.Size(162, 25)
        Me.txtSpecialPetroleumItemNumber2.TabIndex = 2
        Me.txtSpecialPetroleumItemNumber2.Tag = "special_petro_item2"
        '
        'LabelControl44
        '
        Me.LabelControl44.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl44.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl44.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl44.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl44.Location = New System.Drawing.Point(19, 129)
        Me.LabelControl44.Name = "LabelControl44"
        Me.LabelControl44.Size = New System.Drawing.Size(566, 21)
        Me.LabelControl44.TabIndex = 166
        Me.LabelControl44.Text = "4.  Special Petroleum Item Number 4"
        '
        'LabelControl45
        '
        Me.LabelControl45.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl45.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl45.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl45.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl45.Location = New System.Drawing.Point(19, 95)
        Me.LabelControl45.Name = "LabelControl45"
        Me.LabelControl45.Size = New System.Drawing.Size(566, 21)
        Me.LabelControl45.TabIndex = 165
        Me.LabelControl45.Text = "3.  Special Petroleum Item Number 3"
        '
        'LabelControl46
        '
        Me.LabelControl46.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl46.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl46.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl46.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl46.Location = New System.Drawing.Point(19, 61)
        Me.LabelControl46.Name = "LabelControl46"
        Me.LabelControl46.Size = New System.Drawing.Size(566, 21)
        Me.LabelControl46.TabIndex = 164
        Me.LabelControl46.Text = "2.  Special Petroleum Item Number 2"
        '
        'txtSpecialPetroleumItemNumber1
        '
        Me.txtSpecialPetroleumItemNumber1.EditValue = ""
        Me.txtSpecialPetroleumItemNumber1.Location = New System.Drawing.Point(591, 24)
        Me.txtSpecialPetroleumItemNumber1.MenuManager = Me.BarManager1
        Me.txtSpecialPetroleumItemNumber1.Name = "txtSpecialPetroleumItemNumber1"
        Me.txtSpecialPetroleumItemNumber1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtSpecialPetroleumItemNumber1.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtSpecialPetroleumItemNumber1.Properties.Appearance.Options.UseFont = True
        Me.txtSpecialPetroleumItemNumber1.Properties.Appearance.Options.UseForeColor = True
        Me.txtSpecialPetroleumItemNumber1.Properties.AutoHeight = False
        Me.txtSpecialPetroleumItemNumber1.Properties.ReadOnly = True
        Me.txtSpecialPetroleumItemNumber1.Size = New System.Drawing.Size(162, 25)
        Me.txtSpecialPetroleumItemNumber1.TabIndex = 1
        Me.txtSpecialPetroleumItemNumber1.Tag = "special_petro_item1"
        '
        'LabelControl47
        '
        Me.LabelControl47.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl47.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl47.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl47.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl47.Location = New System.Drawing.Point(19, 27)
        Me.LabelControl47.Name = "LabelControl47"
        Me.LabelControl47.Size = New System.Drawing.Size(566, 21)
        Me.LabelControl47.TabIndex = 162
        Me.LabelControl47.Text = "1.  Special Petroleum Item Number 1"
        '
        'tab5
        '
        Me.tab5.Controls.Add(Me.cboPage5_14)
        Me.tab5.Controls.Add(Me.LabelControl102)
        Me.tab5.Controls.Add(Me.cboPage5_13)
        Me.tab5.Controls.Add(Me.LabelControl91)
        Me.tab5.Controls.Add(Me.txtPage5_05)
        Me.tab5.Controls.Add(Me.txtPage5_10)
        Me.tab5.Controls.Add(Me.cboPage5_04)
        Me.tab5.Controls.Add(Me.txtPage5_08)
        Me.tab5.Controls.Add(Me.txtPage5_01)
        Me.tab5.Controls.Add(Me.cboPage5_09)
        Me.tab5.Controls.Add(Me.txtPage5_07)
        Me.tab5.Controls.Add(Me.txtPage5_06)
        Me.tab5.Controls.Add(Me.txtPage5_03)
        Me.tab5.Controls.Add(Me.cboPage5_02)
        Me.tab5.Controls.Add(Me.LabelControl48)
        Me.tab5.Controls.Add(Me.LabelControl49)
        Me.tab5.Controls.Add(Me.LabelControl51)
        Me.tab5.Controls.Add(Me.LabelControl52)
        Me.tab5.Controls.Add(Me.LabelControl53)
        Me.tab5.Controls.Add(Me.LabelControl54)
        Me.tab5.Controls.Add(Me.LabelControl55)
        Me.tab5.Controls.Add(Me.LabelControl56)
        Me.tab5.Controls.Add(Me.LabelControl57)
        Me.tab5.Controls.Add(Me.LabelControl58)
        Me.tab5.Name = "tab5"
        Me.tab5.Size = New System.Drawing.Size(781, 449)
        Me.tab5.Text = "Page 5"
        '
        'cboPage5_14
        '
        Me.cboPage5_14.EditValue = "N"
        Me.cboPage5_14.Location = New System.Drawing.Point(706, 364)
        Me.cboPage5_14.MenuManager = Me.BarManager1
        Me.cboPage5_14.Name = "cboPage5_14"
        Me.cboPage5_14.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage5_14.Properties.Appearance.Options.UseFont = True
        Me.cboPage5_14.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage5_14.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboPage5_14.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject49, "", Nothing, Nothing, True)})
        Me.cboPage5_14.Properties.Items.AddRange(New Object() {"Y", "N"})
        Me.cboPage5_14.Properties.ReadOnly = True
        Me.cboPage5_14.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboPage5_14.Size = New System.Drawing.Size(47, 24)
        Me.cboPage5_14.TabIndex = 143
        Me.cboPage5_14.Tag = "Print_Extra_LC_Character"
        '
        'LabelControl102
        '
        Me.LabelControl102.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl102.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl102.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl102.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl102.Location = New System.Drawing.Point(10, 365)
        Me.LabelControl102.Name = "LabelControl102"
        Me.LabelControl102.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl102.TabIndex = 142
        Me.LabelControl102.Text = "11.  Print Extra LC Character"
        '
        'cboPage5_13
        '
        Me.cboPage5_13.EditValue = "LT"
        Me.cboPage5_13.Location = New System.Drawing.Point(706, 399)
        Me.cboPage5_13.MenuManager = Me.BarManager1
        Me.cboPage5_13.Name = "cboPage5_13"
        Me.cboPage5_13.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPage5_13.Properties.Appearance.Options.UseFont = True
        Me.cboPage5_13.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPage5_13.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboPage5_13.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject50, "", Nothing, Nothing, True)})
        Me.cboPage5_13.Properties.Items.AddRange(New Object() {"LT", "TS"})
        Me.cboPage5_13.Properties.ReadOnly = True
        Me.cboPage5_13.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboPage5_13.Size = New System.Drawing.Size(47, 25)
        Me.cboPage5_13.TabIndex = 141
        Me.cboPage5_13.Tag = "system_type                                                                                         "
        Me.cboPage5_13.Visible = False
        '
        'LabelControl91
        '
        Me.LabelControl91.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl91.Location = New System.Drawing.Point(19, 397)
        Me.LabelControl91.Name = "LabelControl91"
        Me.LabelControl91.Size = New System.Drawing.Size(119, 19)
        Me.LabelControl91.TabIndex = 140
        Me.LabelControl91.Text = "11. System Type"
        Me.LabelControl91.Visible = False
        '
        'txtPage5_05
        '
        Me.txtPage5_05.EditValue = "001"
        Me.txtPage5_05.Location = New System.Drawing.Point(706, 160)
        Me.txtPage5_05.MenuManager = Me.BarManager1
        Me.txtPage5_05.Name = "txtPage5_05"
        Me.txtPage5_05.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage5_05.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage5_05.Properties.Appearance.Options.UseFont = True
        Me.txtPage5_05.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage5_05.Properties.AutoHeight = False
        Me.txtPage5_05.Properties.ReadOnly = True
        Me.txtPage5_05.Size = New System.Drawing.Size(47, 25)
        Me.txtPage5_05.TabIndex = 5
        Me.txtPage5_05.Tag = "bulk_loc"
        '
        'txtPage5_10
        '
        Me.txtPage5_10.EditValue = "0"
        Me.txtPage5_10.Location = New System.Drawing.Point(706, 331)
        Me.txtPage5_10.MenuManager = Me.BarManager1
        Me.txtPage5_10.Name = "txtPage5_10"
        Me.txtPage5_10.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage5_10.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage5_10.Properties.Appearance.Options.UseFont = True
        Me.txtPage5_10.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage5_10.Properties.AutoHeight = False
        Me.txtPage5_10.Properties.Mask.EditMask = "n0"
        Me.txtPage5_10.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtPage5_10.Properties.ReadOnly = True
        Me.txtPage5_10.Size = New System.Drawing.Size(47, 25)
        Me.txtPage5_10.TabIndex = 10
        Me.txtPage5_10.Tag = "backup_interval"
        '
        'cboPage5_04
        '
        Me.cboPage5_04.EditValue = "N"
        Me.cboPage5_04.Location = New System.Drawing.Point(706, 126)
        Me.cboPage5_04.MenuManager = Me.BarManager1
        Me.cboPage5_04.Name = "cboPage5_04"
        Me.cboPage5_04.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage5_04.Properties.Appearance.Options.UseFont = True
        Me.cboPage5_04.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage5_04.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboPage5_04.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject51, "", Nothing, Nothing, True)})
        Me.cboPage5_04.Properties.Items.AddRange(New Object() {"Y", "N"})
        Me.cboPage5_04.Properties.ReadOnly = True
        Me.cboPage5_04.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboPage5_04.Size = New System.Drawing.Size(47, 24)
        Me.cboPage5_04.TabIndex = 4
        Me.cboPage5_04.Tag = "gauge_bulk"
        '
        'txtPage5_08
        '
        Me.txtPage5_08.EditValue = "CITY, ST ZIP"
        Me.txtPage5_08.Location = New System.Drawing.Point(443, 262)
        Me.txtPage5_08.MenuManager = Me.BarManager1
        Me.txtPage5_08.Name = "txtPage5_08"
        Me.txtPage5_08.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage5_08.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage5_08.Properties.Appearance.Options.UseFont = True
        Me.txtPage5_08.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage5_08.Properties.AutoHeight = False
        Me.txtPage5_08.Properties.ReadOnly = True
        Me.txtPage5_08.Size = New System.Drawing.Size(310, 25)
        Me.txtPage5_08.TabIndex = 8
        Me.txtPage5_08.Tag = "coop_adr2"
        '
        'txtPage5_01
        '
        Me.txtPage5_01.EditValue = "019"
        Me.txtPage5_01.Location = New System.Drawing.Point(706, 24)
        Me.txtPage5_01.MenuManager = Me.BarManager1
        Me.txtPage5_01.Name = "txtPage5_01"
        Me.txtPage5_01.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage5_01.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage5_01.Properties.Appearance.Options.UseFont = True
        Me.txtPage5_01.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage5_01.Properties.AutoHeight = False
        Me.txtPage5_01.Properties.ReadOnly = True
        Me.txtPage5_01.Size = New System.Drawing.Size(47, 25)
        Me.txtPage5_01.TabIndex = 1
        Me.txtPage5_01.Tag = "loc_no"
        '
        'cboPage5_09
        '
        Me.cboPage5_09.EditValue = "Y"
        Me.cboPage5_09.Location = New System.Drawing.Point(706, 297)
        Me.cboPage5_09.MenuManager = Me.BarManager1
        Me.cboPage5_09.Name = "cboPage5_09"
        Me.cboPage5_09.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage5_09.Properties.Appearance.Options.UseFont = True
        Me.cboPage5_09.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage5_09.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboPage5_09.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject52, "", Nothing, Nothing, True)})
        Me.cboPage5_09.Properties.Items.AddRange(New Object() {"Y", "N"})
        Me.cboPage5_09.Properties.ReadOnly = True
        Me.cboPage5_09.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboPage5_09.Size = New System.Drawing.Size(47, 24)
        Me.cboPage5_09.TabIndex = 9
        Me.cboPage5_09.Tag = "show_LC_progress"
        '
        'txtPage5_07
        '
        Me.txtPage5_07.EditValue = "STREET"
        Me.txtPage5_07.Location = New System.Drawing.Point(443, 228)
        Me.txtPage5_07.MenuManager = Me.BarManager1
        Me.txtPage5_07.Name = "txtPage5_07"
        Me.txtPage5_07.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage5_07.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage5_07.Properties.Appearance.Options.UseFont = True
        Me.txtPage5_07.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage5_07.Properties.AutoHeight = False
        Me.txtPage5_07.Properties.ReadOnly = True
        Me.txtPage5_07.Size = New System.Drawing.Size(310, 25)
        Me.txtPage5_07.TabIndex = 7
        Me.txtPage5_07.Tag = "coop_adr1"
        '
        'txtPage5_06
        '
        Me.txtPage5_06.EditValue = "SAMPLE COOP"
        Me.txtPage5_06.Location = New System.Drawing.Point(443, 194)
        Me.txtPage5_06.MenuManager = Me.BarManager1
        Me.txtPage5_06.Name = "txtPage5_06"
        Me.txtPage5_06.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage5_06.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage5_06.Properties.Appearance.Options.UseFont = True
        Me.txtPage5_06.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage5_06.Properties.AutoHeight = False
        Me.txtPage5_06.Properties.ReadOnly = True
        Me.txtPage5_06.Size = New System.Drawing.Size(310, 25)
        Me.txtPage5_06.TabIndex = 6
        Me.txtPage5_06.Tag = "coop_name"
        '
        'txtPage5_03
        '
        Me.txtPage5_03.EditValue = "A DRIVER"
        Me.txtPage5_03.Location = New System.Drawing.Point(443, 91)
        Me.txtPage5_03.MenuManager = Me.BarManager1
        Me.txtPage5_03.Name = "txtPage5_03"
        Me.txtPage5_03.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage5_03.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage5_03.Properties.Appearance.Options.UseFont = True
        Me.txtPage5_03.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage5_03.Properties.AutoHeight = False
        Me.txtPage5_03.Properties.ReadOnly = True
        Me.txtPage5_03.Size = New System.Drawing.Size(310, 25)
        Me.txtPage5_03.TabIndex = 3
        Me.txtPage5_03.Tag = "loc_name                 "
        '
        'cboPage5_02
        '
        Me.cboPage5_02.EditValue = "N"
        Me.cboPage5_02.Location = New System.Drawing.Point(706, 58)
        Me.cboPage5_02.MenuManager = Me.BarManager1
        Me.cboPage5_02.Name = "cboPage5_02"
        Me.cboPage5_02.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage5_02.Properties.Appearance.Options.UseFont = True
        Me.cboPage5_02.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage5_02.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboPage5_02.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject53, "", Nothing, Nothing, True)})
        Me.cboPage5_02.Properties.Items.AddRange(New Object() {"Y", "N"})
        Me.cboPage5_02.Properties.ReadOnly = True
        Me.cboPage5_02.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboPage5_02.Size = New System.Drawing.Size(47, 24)
        Me.cboPage5_02.TabIndex = 2
        Me.cboPage5_02.Tag = "allow_multiple_drivers"
        '
        'LabelControl48
        '
        Me.LabelControl48.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl48.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl48.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl48.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl48.Location = New System.Drawing.Point(10, 334)
        Me.LabelControl48.Name = "LabelControl48"
        Me.LabelControl48.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl48.TabIndex = 137
        Me.LabelControl48.Text = "10.  Set the range of backup interval in days"
        '
        'LabelControl49
        '
        Me.LabelControl49.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl49.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl49.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl49.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl49.Location = New System.Drawing.Point(19, 300)
        Me.LabelControl49.Name = "LabelControl49"
        Me.LabelControl49.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl49.TabIndex = 136
        Me.LabelControl49.Text = "9.  Show the LC meter delivery progress"
        '
        'LabelControl51
        '
        Me.LabelControl51.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl51.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl51.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl51.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl51.Location = New System.Drawing.Point(19, 265)
        Me.LabelControl51.Name = "LabelControl51"
        Me.LabelControl51.Size = New System.Drawing.Size(418, 21)
        Me.LabelControl51.TabIndex = 134
        Me.LabelControl51.Text = "8.  City, State Zip Code"
        '
        'LabelControl52
        '
        Me.LabelControl52.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl52.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl52.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl52.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl52.Location = New System.Drawing.Point(19, 231)
        Me.LabelControl52.Name = "LabelControl52"
        Me.LabelControl52.Size = New System.Drawing.Size(418, 21)
        Me.LabelControl52.TabIndex = 133
        Me.LabelControl52.Text = "7.  Street / P.O. Box"
        '
        'LabelControl53
        '
        Me.LabelControl53.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl53.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl53.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl53.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl53.Location = New System.Drawing.Point(19, 197)
        Me.LabelControl53.Name = "LabelControl53"
        Me.LabelControl53.Size = New System.Drawing.Size(418, 21)
        Me.LabelControl53.TabIndex = 132
        Me.LabelControl53.Text = "6.  Name of Member Cooperative/Company"
        '
        'LabelControl54
        '
        Me.LabelControl54.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl54.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl54.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl54.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl54.Location = New System.Drawing.Point(19, 163)
        Me.LabelControl54.Name = "LabelControl54"
        Me.LabelControl54.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl54.TabIndex = 131
        Me.LabelControl54.Text = "5.  Default bulk plant location ID"
        '
        'LabelControl55
        '
        Me.LabelControl55.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl55.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl55.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl55.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl55.Location = New System.Drawing.Point(19, 129)
        Me.LabelControl55.Name = "LabelControl55"
        Me.LabelControl55.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl55.TabIndex = 130
        Me.LabelControl55.Text = "4.  Does this driver gauge a bulk plant?"
        '
        'LabelControl56
        '
        Me.LabelControl56.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl56.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl56.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl56.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl56.Location = New System.Drawing.Point(19, 95)
        Me.LabelControl56.Name = "LabelControl56"
        Me.LabelControl56.Size = New System.Drawing.Size(418, 21)
        Me.LabelControl56.TabIndex = 129
        Me.LabelControl56.Text = "3.  Driver name"
        '
        'LabelControl57
        '
        Me.LabelControl57.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl57.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl57.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl57.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl57.Location = New System.Drawing.Point(19, 61)
        Me.LabelControl57.Name = "LabelControl57"
        Me.LabelControl57.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl57.TabIndex = 128
        Me.LabelControl57.Text = "2.  Allow multiple driver IDs on the device"
        '
        'LabelControl58
        '
        Me.LabelControl58.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
    End Sub

End Class
