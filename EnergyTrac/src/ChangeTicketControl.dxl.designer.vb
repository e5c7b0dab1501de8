Partial Class ChangeTicketControl
  Inherits _Base

  'NOTE: The following procedure is required by the Component Designer
  'It can be modified using the Component Designer.  Do not modify it 
  'using the code editor.
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponentPart4()
      Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject
      Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject
      Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject
      Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject
      Dim SerializableAppearanceObject5 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject
      Dim SerializableAppearanceObject6 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject
      Dim SerializableAppearanceObject7 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject
      Dim SerializableAppearanceObject8 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject
      Dim SerializableAppearanceObject9 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject
      '
      'txtPriceLevel4
      '
      Me.txtPriceLevel4.Properties.AutoHeight = False
      Me.txtPriceLevel4.Properties.ReadOnly = True
      Me.txtPriceLevel4.Size = New System.Drawing.Size(131, 25)
      Me.txtPriceLevel4.TabIndex = 4
      Me.txtPriceLevel4.Tag = "price_level4"
      '
      'txtPriceLevel3
      '
      Me.txtPriceLevel3.EditValue = "N"
      Me.txtPriceLevel3.Location = New System.Drawing.Point(622, 92)
      Me.txtPriceLevel3.MenuManager = Me.BarManager1
      Me.txtPriceLevel3.Name = "txtPriceLevel3"
      Me.txtPriceLevel3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
      Me.txtPriceLevel3.Properties.Appearance.ForeColor = System.Drawing.Color.Black
      Me.txtPriceLevel3.Properties.Appearance.Options.UseFont = True
      Me.txtPriceLevel3.Properties.Appearance.Options.UseForeColor = True
      Me.txtPriceLevel3.Properties.AutoHeight = False
      Me.txtPriceLevel3.Properties.ReadOnly = True
      Me.txtPriceLevel3.Size = New System.Drawing.Size(131, 25)
      Me.txtPriceLevel3.TabIndex = 3
      Me.txtPriceLevel3.Tag = "price_level3"
      '
      'txtPriceLevel2
      '
      Me.txtPriceLevel2.EditValue = "00000"
      Me.txtPriceLevel2.Location = New System.Drawing.Point(622, 58)
      Me.txtPriceLevel2.MenuManager = Me.BarManager1
      Me.txtPriceLevel2.Name = "txtPriceLevel2"
      Me.txtPriceLevel2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
      Me.txtPriceLevel2.Properties.Appearance.ForeColor = System.Drawing.Color.Black
      Me.txtPriceLevel2.Properties.Appearance.Options.UseFont = True
      Me.txtPriceLevel2.Properties.Appearance.Options.UseForeColor = True
      Me.txtPriceLevel2.Properties.AutoHeight = False
      Me.txtPriceLevel2.Properties.ReadOnly = True
      Me.txtPriceLevel2.Size = New System.Drawing.Size(131, 25)
      Me.txtPriceLevel2.TabIndex = 2
      Me.txtPriceLevel2.Tag = "price_level2"
      '
      'LabelControl34
      '
      Me.LabelControl34.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
      Me.LabelControl34.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
      Me.LabelControl34.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
      Me.LabelControl34.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
      Me.LabelControl34.Location = New System.Drawing.Point(19, 129)
      Me.LabelControl34.Name = "LabelControl34"
      Me.LabelControl34.Size = New System.Drawing.Size(640, 21)
      Me.LabelControl34.TabIndex = 130
      Me.LabelControl34.Text = "4.  Pricing Level 4"
      '
      'LabelControl35
      '
      Me.LabelControl35.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
      Me.LabelControl35.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
      Me.LabelControl35.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
      Me.LabelControl35.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
      Me.LabelControl35.Location = New System.Drawing.Point(19, 95)
      Me.LabelControl35.Name = "LabelControl35"
      Me.LabelControl35.Size = New System.Drawing.Size(640, 21)
      Me.LabelControl35.TabIndex = 129
      Me.LabelControl35.Text = "3.  Pricing Level 3"
      '
      'LabelControl36
      '
      Me.LabelControl36.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
      Me.LabelControl36.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
      Me.LabelControl36.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
      Me.LabelControl36.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
      Me.LabelControl36.Location = New System.Drawing.Point(19, 61)
      Me.LabelControl36.Name = "LabelControl36"
      Me.LabelControl36.Size = New System.Drawing.Size(640, 21)
      Me.LabelControl36.TabIndex = 128
      Me.LabelControl36.Text = "2.  Pricing Level 2"
      '
      'txtPriceLevel1
      '
      Me.txtPriceLevel1.EditValue = "00000"
      Me.txtPriceLevel1.Location = New System.Drawing.Point(622, 24)
      Me.txtPriceLevel1.MenuManager = Me.BarManager1
      Me.txtPriceLevel1.Name = "txtPriceLevel1"
      Me.txtPriceLevel1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
      Me.txtPriceLevel1.Properties.Appearance.ForeColor = System.Drawing.Color.Black
      Me.txtPriceLevel1.Properties.Appearance.Options.UseFont = True
      Me.txtPriceLevel1.Properties.Appearance.Options.UseForeColor = True
      Me.txtPriceLevel1.Properties.AutoHeight = False
      Me.txtPriceLevel1.Properties.ReadOnly = True
      Me.txtPriceLevel1.Size = New System.Drawing.Size(131, 25)
      Me.txtPriceLevel1.TabIndex = 1
      Me.txtPriceLevel1.Tag = "price_level1             "
      '
      'LabelControl33
      '
      Me.LabelControl33.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
      Me.LabelControl33.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
      Me.LabelControl33.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
      Me.LabelControl33.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
      Me.LabelControl33.Location = New System.Drawing.Point(19, 27)
      Me.LabelControl33.Name = "LabelControl33"
      Me.LabelControl33.Size = New System.Drawing.Size(640, 21)
      Me.LabelControl33.TabIndex = 102
      Me.LabelControl33.Text = "1.  Pricing Level 1"
      '
      'pge6
      '
      Me.pge6.Controls.Add(Me.txtPrepaidFuel5)
      Me.pge6.Controls.Add(Me.LabelControl39)
      Me.pge6.Controls.Add(Me.txtPrepaidFuel4)
      Me.pge6.Controls.Add(Me.txtPrepaidFuel3)
      Me.pge6.Controls.Add(Me.txtPrepaidFuel2)
      Me.pge6.Controls.Add(Me.LabelControl40)
      Me.pge6.Controls.Add(Me.LabelControl41)
      Me.pge6.Controls.Add(Me.LabelControl42)
      Me.pge6.Controls.Add(Me.txtPrepaidFuel1)
      Me.pge6.Controls.Add(Me.LabelControl43)
      Me.pge6.Name = "pge6"
      Me.pge6.Size = New System.Drawing.Size(778, 450)
      Me.pge6.Text = "PPD Tax"
      '
      'txtPrepaidFuel5
      '
      Me.txtPrepaidFuel5.EditValue = "N"
      Me.txtPrepaidFuel5.Location = New System.Drawing.Point(622, 160)
      Me.txtPrepaidFuel5.MenuManager = Me.BarManager1
      Me.txtPrepaidFuel5.Name = "txtPrepaidFuel5"
      Me.txtPrepaidFuel5.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
      Me.txtPrepaidFuel5.Properties.Appearance.ForeColor = System.Drawing.Color.Black
      Me.txtPrepaidFuel5.Properties.Appearance.Options.UseFont = True
      Me.txtPrepaidFuel5.Properties.Appearance.Options.UseForeColor = True
      Me.txtPrepaidFuel5.Properties.AutoHeight = False
      Me.txtPrepaidFuel5.Properties.Mask.EditMask = "f0"
      Me.txtPrepaidFuel5.Properties.ReadOnly = True
      Me.txtPrepaidFuel5.Size = New System.Drawing.Size(131, 25)
      Me.txtPrepaidFuel5.TabIndex = 5
      Me.txtPrepaidFuel5.Tag = "fuel_item_id5"
      '
      'LabelControl39
      '
      Me.LabelControl39.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
      Me.LabelControl39.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
      Me.LabelControl39.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
      Me.LabelControl39.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
      Me.LabelControl39.Location = New System.Drawing.Point(19, 163)
      Me.LabelControl39.Name = "LabelControl39"
      Me.LabelControl39.Size = New System.Drawing.Size(640, 21)
      Me.LabelControl39.TabIndex = 145
      Me.LabelControl39.Text = "5.  Prepaid Fuel ID 5"
      '
      'txtPrepaidFuel4
      '
      Me.txtPrepaidFuel4.EditValue = "N"
      Me.txtPrepaidFuel4.Location = New System.Drawing.Point(622, 126)
      Me.txtPrepaidFuel4.MenuManager = Me.BarManager1
      Me.txtPrepaidFuel4.Name = "txtPrepaidFuel4"
      Me.txtPrepaidFuel4.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
      Me.txtPrepaidFuel4.Properties.Appearance.ForeColor = System.Drawing.Color.Black
      Me.txtPrepaidFuel4.Properties.Appearance.Options.UseFont = True
      Me.txtPrepaidFuel4.Properties.Appearance.Options.UseForeColor = True
      Me.txtPrepaidFuel4.Properties.AutoHeight = False
      Me.txtPrepaidFuel4.Properties.Mask.EditMask = "f0"
      Me.txtPrepaidFuel4.Properties.ReadOnly = True
      Me.txtPrepaidFuel4.Size = New System.Drawing.Size(131, 25)
      Me.txtPrepaidFuel4.TabIndex = 4
      Me.txtPrepaidFuel4.Tag = "fuel_item_id4"
      '
      'txtPrepaidFuel3
      '
      Me.txtPrepaidFuel3.EditValue = "N"
      Me.txtPrepaidFuel3.Location = New System.Drawing.Point(622, 92)
      Me.txtPrepaidFuel3.MenuManager = Me.BarManager1
      Me.txtPrepaidFuel3.Name = "txtPrepaidFuel3"
      Me.txtPrepaidFuel3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
      Me.txtPrepaidFuel3.Properties.Appearance.ForeColor = System.Drawing.Color.Black
      Me.txtPrepaidFuel3.Properties.Appearance.Options.UseFont = True
      Me.txtPrepaidFuel3.Properties.Appearance.Options.UseForeColor = True
      Me.txtPrepaidFuel3.Properties.AutoHeight = False
      Me.txtPrepaidFuel3.Properties.Mask.EditMask = "f0"
      Me.txtPrepaidFuel3.Properties.ReadOnly = True
      Me.txtPrepaidFuel3.Size = New System.Drawing.Size(131, 25)
      Me.txtPrepaidFuel3.TabIndex = 3
      Me.txtPrepaidFuel3.Tag = "fuel_item_id3       "
      '
      'txtPrepaidFuel2
      '
      Me.txtPrepaidFuel2.EditValue = "N"
      Me.txtPrepaidFuel2.Location = New System.Drawing.Point(622, 58)
      Me.txtPrepaidFuel2.MenuManager = Me.BarManager1
      Me.txtPrepaidFuel2.Name = "txtPrepaidFuel2"
      Me.txtPrepaidFuel2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
      Me.txtPrepaidFuel2.Properties.Appearance.ForeColor = System.Drawing.Color.Black
      Me.txtPrepaidFuel2.Properties.Appearance.Options.UseFont = True
      Me.txtPrepaidFuel2.Properties.Appearance.Options.UseForeColor = True
      Me.txtPrepaidFuel2.Properties.AutoHeight = False
      Me.txtPrepaidFuel2.Properties.Mask.EditMask = "f0"
      Me.txtPrepaidFuel2.Properties.ReadOnly = True
      Me.txtPrepaidFuel2.Size = New System.Drawing.Size(131, 25)
      Me.txtPrepaidFuel2.TabIndex = 2
      Me.txtPrepaidFuel2.Tag = "fuel_item_id2"
      '
      'LabelControl40
      '
      Me.LabelControl40.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
      Me.LabelControl40.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
      Me.LabelControl40.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
      Me.LabelControl40.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
      Me.LabelControl40.Location = New System.Drawing.Point(19, 129)
      Me.LabelControl40.Name = "LabelControl40"
      Me.LabelControl40.Size = New System.Drawing.Size(640, 21)
      Me.LabelControl40.TabIndex = 141
      Me.LabelControl40.Text = "4.  Prepaid Fuel ID 4"
      '
      'LabelControl41
      '
      Me.LabelControl41.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
      Me.LabelControl41.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
      Me.LabelControl41.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
      Me.LabelControl41.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
      Me.LabelControl41.Location = New System.Drawing.Point(19, 95)
      Me.LabelControl41.Name = "LabelControl41"
      Me.LabelControl41.Size = New System.Drawing.Size(640, 21)
      Me.LabelControl41.TabIndex = 140
      Me.LabelControl41.Text = "3.  Prepaid Fuel ID 3"
      '
      'LabelControl42
      '
      Me.LabelControl42.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
      Me.LabelControl42.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
      Me.LabelControl42.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
      Me.LabelControl42.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
      Me.LabelControl42.Location = New System.Drawing.Point(19, 61)
      Me.LabelControl42.Name = "LabelControl42"
      Me.LabelControl42.Size = New System.Drawing.Size(640, 21)
      Me.LabelControl42.TabIndex = 139
      Me.LabelControl42.Text = "2.  Prepaid Fuel ID 2"
      '
      'txtPrepaidFuel1
      '
      Me.txtPrepaidFuel1.EditValue = "00000"
      Me.txtPrepaidFuel1.Location = New System.Drawing.Point(622, 24)
      Me.txtPrepaidFuel1.MenuManager = Me.BarManager1
      Me.txtPrepaidFuel1.Name = "txtPrepaidFuel1"
      Me.txtPrepaidFuel1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
      Me.txtPrepaidFuel1.Properties.Appearance.ForeColor = System.Drawing.Color.Black
      Me.txtPrepaidFuel1.Properties.Appearance.Options.UseFont = True
      Me.txtPrepaidFuel1.Properties.Appearance.Options.UseForeColor = True
      Me.txtPrepaidFuel1.Properties.AutoHeight = False
      Me.txtPrepaidFuel1.Properties.Mask.EditMask = "f0"
      Me.txtPrepaidFuel1.Properties.ReadOnly = True
      Me.txtPrepaidFuel1.Size = New System.Drawing.Size(131, 25)
      Me.txtPrepaidFuel1.TabIndex = 1
      Me.txtPrepaidFuel1.Tag = "fuel_item_id1"
      '
      'LabelControl43
      '
      Me.LabelControl43.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
      Me.LabelControl43.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
      Me.LabelControl43.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
      Me.LabelControl43.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
      Me.LabelControl43.Location = New System.Drawing.Point(19, 27)
      Me.LabelControl43.Name = "LabelControl43"
      Me.LabelControl43.Size = New System.Drawing.Size(640, 21)
      Me.LabelControl43.TabIndex = 137
      Me.LabelControl43.Text = "1.  Prepaid Fuel ID 1"
      '
      'pge7
      '
      Me.pge7.Controls.Add(Me.lbleSignature)
      Me.pge7.Controls.Add(Me.cboPage4_12)
      Me.pge7.Controls.Add(Me.txtPage4_11)
      Me.pge7.Controls.Add(Me.txtPage4_02)
      Me.pge7.Controls.Add(Me.cboPage4_10)
      Me.pge7.Controls.Add(Me.cboPage4_09)
      Me.pge7.Controls.Add(Me.cboPage4_08)
      Me.pge7.Controls.Add(Me.cboPage4_07)
      Me.pge7.Controls.Add(Me.cboPage4_06)
      Me.pge7.Controls.Add(Me.cboPage4_05)
      Me.pge7.Controls.Add(Me.cboPage4_04)
      Me.pge7.Controls.Add(Me.cboPage4_03)
      Me.pge7.Controls.Add(Me.LabelControl44)
      Me.pge7.Controls.Add(Me.LabelControl45)
      Me.pge7.Controls.Add(Me.LabelControl46)
      Me.pge7.Controls.Add(Me.LabelControl47)
      Me.pge7.Controls.Add(Me.LabelControl48)
      Me.pge7.Controls.Add(Me.LabelControl49)
      Me.pge7.Controls.Add(Me.LabelControl50)
      Me.pge7.Controls.Add(Me.LabelControl52)
      Me.pge7.Controls.Add(Me.LabelControl53)
      Me.pge7.Controls.Add(Me.LabelControl54)
      Me.pge7.Controls.Add(Me.LabelControl55)
      Me.pge7.Controls.Add(Me.cboPage4_01)
      Me.pge7.Name = "pge7"
      Me.pge7.Size = New System.Drawing.Size(778, 450)
      Me.pge7.Text = "Page 4"
      '
      'lbleSignature
      '
      Me.lbleSignature.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
      Me.lbleSignature.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
      Me.lbleSignature.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
      Me.lbleSignature.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
      Me.lbleSignature.Location = New System.Drawing.Point(19, 399)
      Me.lbleSignature.Name = "lbleSignature"
      Me.lbleSignature.Size = New System.Drawing.Size(649, 21)
      Me.lbleSignature.TabIndex = 93
      Me.lbleSignature.Text = "12. Accept e-Signatures"
      '
      'cboPage4_12
      '
      Me.cboPage4_12.EditValue = ""
      Me.cboPage4_12.Location = New System.Drawing.Point(706, 396)
      Me.cboPage4_12.MenuManager = Me.BarManager1
      Me.cboPage4_12.Name = "cboPage4_12"
      Me.cboPage4_12.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
      Me.cboPage4_12.Properties.Appearance.Options.UseFont = True
      Me.cboPage4_12.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
      Me.cboPage4_12.Properties.AppearanceDropDown.Options.UseFont = True
      Me.cboPage4_12.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.DropDown, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, "", Nothing, Nothing, True)})
      Me.cboPage4_12.Properties.Items.AddRange(New Object() {"Y", "N"})
      Me.cboPage4_12.Properties.ReadOnly = True
      Me.cboPage4_12.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
      Me.cboPage4_12.Size = New System.Drawing.Size(47, 24)
      Me.cboPage4_12.TabIndex = 92
      Me.cboPage4_12.Tag = "Accept e-Signatures                                                                                 "
      '
      'txtPage4_11
      '
      Me.txtPage4_11.EditValue = "85"
      Me.txtPage4_11.Location = New System.Drawing.Point(706, 364)
      Me.txtPage4_11.MenuManager = Me.BarManager1
      Me.txtPage4_11.Name = "txtPage4_11"
      Me.txtPage4_11.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
      Me.txtPage4_11.Properties.Appearance.ForeColor = System.Drawing.Color.Black
      Me.txtPage4_11.Properties.Appearance.Options.UseFont = True
      Me.txtPage4_11.Properties.Appearance.Options.UseForeColor = True
      Me.txtPage4_11.Properties.AutoHeight = False
      Me.txtPage4_11.Properties.ReadOnly = True
      Me.txtPage4_11.Size = New System.Drawing.Size(47, 25)
      Me.txtPage4_11.TabIndex = 11
      Me.txtPage4_11.Tag = "IL_SET_Number            "
      '
      'txtPage4_02
      '
      Me.txtPage4_02.EditValue = "85"
      Me.txtPage4_02.Location = New System.Drawing.Point(706, 48)
      Me.txtPage4_02.MenuManager = Me.BarManager1
      Me.txtPage4_02.Name = "txtPage4_02"
      Me.txtPage4_02.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
      Me.txtPage4_02.Properties.Appearance.ForeColor = System.Drawing.Color.Black
      Me.txtPage4_02.Properties.Appearance.Options.UseFont = True
      Me.txtPage4_02.Properties.Appearance.Options.UseForeColor = True
      Me.txtPage4_02.Properties.AutoHeight = False
      Me.txtPage4_02.Properties.Mask.EditMask = "f0"
      Me.txtPage4_02.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
      Me.txtPage4_02.Properties.ReadOnly = True
      Me.txtPage4_02.Size = New System.Drawing.Size(47, 25)
      Me.txtPage4_02.TabIndex = 2
      Me.txtPage4_02.Tag = "AR_system_%_full         "
      '
      'cboPage4_10
      '
      Me.cboPage4_10.EditValue = "Y"
      Me.cboPage4_10.Location = New System.Drawing.Point(706, 330)
      Me.cboPage4_10.MenuManager = Me.BarManager1
      Me.cboPage4_10.Name = "cboPage4_10"
      Me.cboPage4_10.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
      Me.cboPage4_10.Properties.Appearance.Options.UseFont = True
      Me.cboPage4_10.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
      Me.cboPage4_10.Properties.AppearanceDropDown.Options.UseFont = True
      Me.cboPage4_10.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.DropDown, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject2, "", Nothing, Nothing, True)})
      Me.cboPage4_10.Properties.Items.AddRange(New Object() {"Y", "N"})
      Me.cboPage4_10.Properties.ReadOnly = True
      Me.cboPage4_10.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
      Me.cboPage4_10.Size = New System.Drawing.Size(47, 24)
      Me.cboPage4_10.TabIndex = 10
      Me.cboPage4_10.Tag = "show_summit_comment_line "
      '
      'cboPage4_09
      '
      Me.cboPage4_09.EditValue = "Y"
      Me.cboPage4_09.Location = New System.Drawing.Point(706, 300)
      Me.cboPage4_09.MenuManager = Me.BarManager1
      Me.cboPage4_09.Name = "cboPage4_09"
      Me.cboPage4_09.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
      Me.cboPage4_09.Properties.Appearance.Options.UseFont = True
      Me.cboPage4_09.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
      Me.cboPage4_09.Properties.AppearanceDropDown.Options.UseFont = True
      Me.cboPage4_09.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.DropDown, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject3, "", Nothing, Nothing, True)})
      Me.cboPage4_09.Properties.Items.AddRange(New Object() {"Y", "N"})
      Me.cboPage4_09.Properties.ReadOnly = True
      Me.cboPage4_09.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
      Me.cboPage4_09.Size = New System.Drawing.Size(47, 24)
      Me.cboPage4_09.TabIndex = 9
      Me.cboPage4_09.Tag = "turn_off_cust_signature  "
      '
      'cboPage4_08
      '
      Me.cboPage4_08.EditValue = "Y"
      Me.cboPage4_08.Location = New System.Drawing.Point(706, 263)
      Me.cboPage4_08.MenuManager = Me.BarManager1
      Me.cboPage4_08.Name = "cboPage4_08"
      Me.cboPage4_08.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
      Me.cboPage4_08.Properties.Appearance.Options.UseFont = True
      Me.cboPage4_08.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
      Me.cboPage4_08.Properties.AppearanceDropDown.Options.UseFont = True
      Me.cboPage4_08.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.DropDown, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject4, "", Nothing, Nothing, True)})
      Me.cboPage4_08.Properties.Items.AddRange(New Object() {"Y", "N"})
      Me.cboPage4_08.Properties.ReadOnly = True
      Me.cboPage4_08.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
      Me.cboPage4_08.Size = New System.Drawing.Size(47, 24)
      Me.cboPage4_08.TabIndex = 8
      Me.cboPage4_08.Tag = "dummy_delivery_document  "
      '
      'cboPage4_07
      '
      Me.cboPage4_07.EditValue = "Y"
      Me.cboPage4_07.Location = New System.Drawing.Point(706, 225)
      Me.cboPage4_07.MenuManager = Me.BarManager1
      Me.cboPage4_07.Name = "cboPage4_07"
      Me.cboPage4_07.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
      Me.cboPage4_07.Properties.Appearance.Options.UseFont = True
      Me.cboPage4_07.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
      Me.cboPage4_07.Properties.AppearanceDropDown.Options.UseFont = True
      Me.cboPage4_07.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.DropDown, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject5, "", Nothing, Nothing, True)})
      Me.cboPage4_07.Properties.Items.AddRange(New Object() {"Y", "N"})
      Me.cboPage4_07.Properties.ReadOnly = True
      Me.cboPage4_07.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
      Me.cboPage4_07.Size = New System.Drawing.Size(47, 24)
      Me.cboPage4_07.TabIndex = 7
      Me.cboPage4_07.Tag = "def_bulk_loc_as_rec_loc  "
      '
      'cboPage4_06
      '
      Me.cboPage4_06.EditValue = "N"
      Me.cboPage4_06.Location = New System.Drawing.Point(706, 188)
      Me.cboPage4_06.MenuManager = Me.BarManager1
      Me.cboPage4_06.Name = "cboPage4_06"
      Me.cboPage4_06.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
      Me.cboPage4_06.Properties.Appearance.Options.UseFont = True
      Me.cboPage4_06.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
      Me.cboPage4_06.Properties.AppearanceDropDown.Options.UseFont = True
      Me.cboPage4_06.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.DropDown, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject6, "", Nothing, Nothing, True)})
      Me.cboPage4_06.Properties.Items.AddRange(New Object() {"Y", "N"})
      Me.cboPage4_06.Properties.ReadOnly = True
      Me.cboPage4_06.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
      Me.cboPage4_06.Size = New System.Drawing.Size(47, 24)
      Me.cboPage4_06.TabIndex = 6
      Me.cboPage4_06.Tag = "list_favorite_items      "
      '
      'cboPage4_05
      '
      Me.cboPage4_05.EditValue = "Y"
      Me.cboPage4_05.Location = New System.Drawing.Point(706, 152)
      Me.cboPage4_05.MenuManager = Me.BarManager1
      Me.cboPage4_05.Name = "cboPage4_05"
      Me.cboPage4_05.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
      Me.cboPage4_05.Properties.Appearance.Options.UseFont = True
      Me.cboPage4_05.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
      Me.cboPage4_05.Properties.AppearanceDropDown.Options.UseFont = True
      Me.cboPage4_05.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.DropDown, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject7, "", Nothing, Nothing, True)})
      Me.cboPage4_05.Properties.Items.AddRange(New Object() {"Y", "N"})
      Me.cboPage4_05.Properties.ReadOnly = True
      Me.cboPage4_05.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
      Me.cboPage4_05.Size = New System.Drawing.Size(47, 24)
      Me.cboPage4_05.TabIndex = 5
      Me.cboPage4_05.Tag = "driver_consol_#_as_book_#"
      '
      'cboPage4_04
      '
      Me.cboPage4_04.EditValue = "N"
      Me.cboPage4_04.Location = New System.Drawing.Point(706, 116)
      Me.cboPage4_04.MenuManager = Me.BarManager1
      Me.cboPage4_04.Name = "cboPage4_04"
      Me.cboPage4_04.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
      Me.cboPage4_04.Properties.Appearance.Options.UseFont = True
      Me.cboPage4_04.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
      Me.cboPage4_04.Properties.AppearanceDropDown.Options.UseFont = True
      Me.cboPage4_04.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.DropDown, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject8, "", Nothing, Nothing, True)})
      Me.cboPage4_04.Properties.Items.AddRange(New Object() {"Y", "N"})
      Me.cboPage4_04.Properties.ReadOnly = True
      Me.cboPage4_04.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
      Me.cboPage4_04.Size = New System.Drawing.Size(47, 24)
      Me.cboPage4_04.TabIndex = 4
      Me.cboPage4_04.Tag = "use_%_liquid_fuel_also   "
      '
      'cboPage4_03
      '
      Me.cboPage4_03.EditValue = "N"
      Me.cboPage4_03.Location = New System.Drawing.Point(706, 82)
      Me.cboPage4_03.MenuManager = Me.BarManager1
      Me.cboPage4_03.Name = "cboPage4_03"
      Me.cboPage4_03.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
      Me.cboPage4_03.Properties.Appearance.Options.UseFont = True
      Me.cboPage4_03.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
      Me.cboPage4_03.Properties.AppearanceDropDown.Options.UseFont = True
      Me.cboPage4_03.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.DropDown, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject9, "", Nothing, Nothing, True)})
      Me.cboPage4_03.Properties.Items.AddRange(New Object() {"Y", "N"})
      Me.cboPage4_03.Properties.ReadOnly = True
      Me.cboPage4_03.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
      Me.cboPage4_03.Size = New System.Drawing.Size(47, 24)
      Me.cboPage4_03.TabIndex = 3
      Me.cboPage4_03.Tag = "require_%_full           "
      '
      'LabelControl44
      '
      Me.LabelControl44.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
      Me.LabelControl44.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
      Me.LabelControl44.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
      Me.LabelControl44.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
      Me.LabelControl44.Location = New System.Drawing.Point(19, 368)
      Me.LabelControl44.Name = "LabelControl44"
      Me.LabelControl44.Size = New System.Drawing.Size(649, 21)
      Me.LabelControl44.TabIndex = 91
      Me.LabelControl44.Text = "11. Tax Number of the State Excise Tax in the COP Fuel Tax File"
      '
      'LabelControl45
      '
      Me.LabelControl45.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
      Me.LabelControl45.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
      Me.LabelControl45.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
      Me.LabelControl45.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
      Me.LabelControl45.Location = New System.Drawing.Point(19, 333)
      Me.LabelControl45.Name = "LabelControl45"
      Me.LabelControl45.Size = New System.Drawing.Size(649, 21)
      Me.LabelControl45.TabIndex = 90
      Me.LabelControl45.Text = "10. Use first 15 characters of Summit’s Comment line in the tank list (Summit user" & _
          "s only)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
      '
      'LabelControl46
      '
      Me.LabelControl46.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
      Me.LabelControl46.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
      Me.LabelControl46.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
      Me.LabelControl46.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
      Me.LabelControl46.Location = New System.Drawing.Point(19, 303)
      Me.LabelControl46.Name = "LabelControl46"
      Me.LabelControl46.Size = New System.Drawing.Size(649, 21)
      Me.LabelControl46.TabIndex = 89
      Me.LabelControl46.Text = "9. Allow printing of the ‘customer signature and P.O. lines’"
      '
      'LabelControl47
      '
      Me.LabelControl47.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
      Me.LabelControl47.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
      Me.LabelControl47.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
      Me.LabelControl47.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
      Me.LabelControl47.Location = New System.Drawing.Point(19, 266)
    End Sub
  End Class
