Partial Class ChangeTicketControl
    Inherits _Base

    'NOTE: The following procedure is required by the Component Designer
    'It can be modified using the Component Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject
        Dim SerializableAppearanceObject5 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject
        Dim SerializableAppearanceObject6 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject
        Dim SerializableAppearanceObject7 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject
        Dim SerializableAppearanceObject8 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject
        Dim SerializableAppearanceObject9 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject
        Dim SerializableAppearanceObject10 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject
        Dim SerializableAppearanceObject11 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject
        Dim SerializableAppearanceObject12 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject
        '
        'LabelControl47
        '
        Me.LabelControl47.Name = "LabelControl47"
        Me.LabelControl47.Size = New System.Drawing.Size(649, 21)
        Me.LabelControl47.TabIndex = 88
        Me.LabelControl47.Text = "8.  Allow creation of a ‘dummy’ Delivery Document"
        '
        'LabelControl48
        '
        Me.LabelControl48.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl48.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl48.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl48.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl48.Location = New System.Drawing.Point(19, 228)
        Me.LabelControl48.Name = "LabelControl48"
        Me.LabelControl48.Size = New System.Drawing.Size(649, 21)
        Me.LabelControl48.TabIndex = 87
        Me.LabelControl48.Text = "7.  Use driver’s default bulk plant as default dept. in Receiving Payment"
        '
        'LabelControl49
        '
        Me.LabelControl49.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl49.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl49.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl49.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl49.Location = New System.Drawing.Point(19, 191)
        Me.LabelControl49.Name = "LabelControl49"
        Me.LabelControl49.Size = New System.Drawing.Size(649, 21)
        Me.LabelControl49.TabIndex = 86
        Me.LabelControl49.Text = "6.  Create list of driver’s ‘Favorite’ Item IDs"
        '
        'LabelControl50
        '
        Me.LabelControl50.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl50.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl50.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl50.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl50.Location = New System.Drawing.Point(19, 155)
        Me.LabelControl50.Name = "LabelControl50"
        Me.LabelControl50.Size = New System.Drawing.Size(649, 21)
        Me.LabelControl50.TabIndex = 85
        Me.LabelControl50.Text = "5.  Use driver’s Consolidation ID as the Booking Location ID"
        '
        'LabelControl52
        '
        Me.LabelControl52.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl52.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl52.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl52.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl52.Location = New System.Drawing.Point(19, 119)
        Me.LabelControl52.Name = "LabelControl52"
        Me.LabelControl52.Size = New System.Drawing.Size(649, 21)
        Me.LabelControl52.TabIndex = 83
        Me.LabelControl52.Text = "4.  Use % Full instead of Gallons on liquid fuels"
        '
        'LabelControl53
        '
        Me.LabelControl53.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl53.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl53.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl53.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl53.Location = New System.Drawing.Point(19, 85)
        Me.LabelControl53.Name = "LabelControl53"
        Me.LabelControl53.Size = New System.Drawing.Size(649, 21)
        Me.LabelControl53.TabIndex = 82
        Me.LabelControl53.Text = "3.  Require the % Full field to be entered and NOT zero"
        '
        'LabelControl54
        '
        Me.LabelControl54.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl54.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl54.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl54.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl54.Location = New System.Drawing.Point(19, 51)
        Me.LabelControl54.Name = "LabelControl54"
        Me.LabelControl54.Size = New System.Drawing.Size(649, 21)
        Me.LabelControl54.TabIndex = 81
        Me.LabelControl54.Text = "2.  Value to use as the default LP tank % Full"
        '
        'LabelControl55
        '
        Me.LabelControl55.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl55.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl55.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl55.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl55.Location = New System.Drawing.Point(19, 17)
        Me.LabelControl55.Name = "LabelControl55"
        Me.LabelControl55.Size = New System.Drawing.Size(649, 21)
        Me.LabelControl55.TabIndex = 80
        Me.LabelControl55.Text = "1.  Print a % Full value on the invoice ticket"
        '
        'cboPage4_01
        '
        Me.cboPage4_01.EditValue = "N"
        Me.cboPage4_01.Location = New System.Drawing.Point(706, 14)
        Me.cboPage4_01.MenuManager = Me.BarManager1
        Me.cboPage4_01.Name = "cboPage4_01"
        Me.cboPage4_01.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage4_01.Properties.Appearance.Options.UseFont = True
        Me.cboPage4_01.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage4_01.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboPage4_01.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, "", Nothing, Nothing, True)})
        Me.cboPage4_01.Properties.Items.AddRange(New Object() {"Y", "N"})
        Me.cboPage4_01.Properties.ReadOnly = True
        Me.cboPage4_01.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboPage4_01.Size = New System.Drawing.Size(47, 24)
        Me.cboPage4_01.TabIndex = 1
        Me.cboPage4_01.Tag = "print_%_full_on_invoice  "
        '
        'pge8
        '
        Me.pge8.Controls.Add(Me.cboPage5_06)
        Me.pge8.Controls.Add(Me.cboPage5_05)
        Me.pge8.Controls.Add(Me.cboPage5_04)
        Me.pge8.Controls.Add(Me.cboPage5_03)
        Me.pge8.Controls.Add(Me.cboPage5_02)
        Me.pge8.Controls.Add(Me.cboPage5_01)
        Me.pge8.Controls.Add(Me.LabelControl63)
        Me.pge8.Controls.Add(Me.LabelControl62)
        Me.pge8.Controls.Add(Me.LabelControl61)
        Me.pge8.Controls.Add(Me.LabelControl60)
        Me.pge8.Controls.Add(Me.LabelControl59)
        Me.pge8.Controls.Add(Me.LabelControl58)
        Me.pge8.Name = "pge8"
        Me.pge8.Size = New System.Drawing.Size(778, 450)
        Me.pge8.Text = "Page 5"
        '
        'cboPage5_06
        '
        Me.cboPage5_06.EditValue = "N"
        Me.cboPage5_06.Location = New System.Drawing.Point(706, 188)
        Me.cboPage5_06.MenuManager = Me.BarManager1
        Me.cboPage5_06.Name = "cboPage5_06"
        Me.cboPage5_06.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage5_06.Properties.Appearance.Options.UseFont = True
        Me.cboPage5_06.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage5_06.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboPage5_06.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject2, "", Nothing, Nothing, True)})
        Me.cboPage5_06.Properties.Items.AddRange(New Object() {"Y", "N"})
        Me.cboPage5_06.Properties.ReadOnly = True
        Me.cboPage5_06.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboPage5_06.Size = New System.Drawing.Size(47, 24)
        Me.cboPage5_06.TabIndex = 6
        Me.cboPage5_06.Tag = "e_sign_payment"
        '
        'cboPage5_05
        '
        Me.cboPage5_05.EditValue = "N"
        Me.cboPage5_05.Location = New System.Drawing.Point(706, 152)
        Me.cboPage5_05.MenuManager = Me.BarManager1
        Me.cboPage5_05.Name = "cboPage5_05"
        Me.cboPage5_05.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage5_05.Properties.Appearance.Options.UseFont = True
        Me.cboPage5_05.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage5_05.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboPage5_05.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject3, "", Nothing, Nothing, True)})
        Me.cboPage5_05.Properties.Items.AddRange(New Object() {"Y", "N"})
        Me.cboPage5_05.Properties.ReadOnly = True
        Me.cboPage5_05.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboPage5_05.Size = New System.Drawing.Size(47, 24)
        Me.cboPage5_05.TabIndex = 5
        Me.cboPage5_05.Tag = "e_sign_bill_lading"
        '
        'cboPage5_04
        '
        Me.cboPage5_04.EditValue = "N"
        Me.cboPage5_04.Location = New System.Drawing.Point(706, 116)
        Me.cboPage5_04.MenuManager = Me.BarManager1
        Me.cboPage5_04.Name = "cboPage5_04"
        Me.cboPage5_04.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage5_04.Properties.Appearance.Options.UseFont = True
        Me.cboPage5_04.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage5_04.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboPage5_04.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject4, "", Nothing, Nothing, True)})
        Me.cboPage5_04.Properties.Items.AddRange(New Object() {"Y", "N"})
        Me.cboPage5_04.Properties.ReadOnly = True
        Me.cboPage5_04.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboPage5_04.Size = New System.Drawing.Size(47, 24)
        Me.cboPage5_04.TabIndex = 4
        Me.cboPage5_04.Tag = "e_sign_daily_month_check"
        '
        'cboPage5_03
        '
        Me.cboPage5_03.EditValue = "N"
        Me.cboPage5_03.Location = New System.Drawing.Point(706, 82)
        Me.cboPage5_03.MenuManager = Me.BarManager1
        Me.cboPage5_03.Name = "cboPage5_03"
        Me.cboPage5_03.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage5_03.Properties.Appearance.Options.UseFont = True
        Me.cboPage5_03.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage5_03.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboPage5_03.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject5, "", Nothing, Nothing, True)})
        Me.cboPage5_03.Properties.Items.AddRange(New Object() {"Y", "N"})
        Me.cboPage5_03.Properties.ReadOnly = True
        Me.cboPage5_03.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboPage5_03.Size = New System.Drawing.Size(47, 24)
        Me.cboPage5_03.TabIndex = 3
        Me.cboPage5_03.Tag = "e_sign_lp_piping_Check"
        '
        'cboPage5_02
        '
        Me.cboPage5_02.EditValue = "N"
        Me.cboPage5_02.Location = New System.Drawing.Point(706, 48)
        Me.cboPage5_02.MenuManager = Me.BarManager1
        Me.cboPage5_02.Name = "cboPage5_02"
        Me.cboPage5_02.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage5_02.Properties.Appearance.Options.UseFont = True
        Me.cboPage5_02.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage5_02.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboPage5_02.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject6, "", Nothing, Nothing, True)})
        Me.cboPage5_02.Properties.Items.AddRange(New Object() {"Y", "N"})
        Me.cboPage5_02.Properties.ReadOnly = True
        Me.cboPage5_02.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboPage5_02.Size = New System.Drawing.Size(47, 24)
        Me.cboPage5_02.TabIndex = 2
        Me.cboPage5_02.Tag = "e_sign_vip"
        '
        'cboPage5_01
        '
        Me.cboPage5_01.EditValue = "N"
        Me.cboPage5_01.Location = New System.Drawing.Point(706, 14)
        Me.cboPage5_01.MenuManager = Me.BarManager1
        Me.cboPage5_01.Name = "cboPage5_01"
        Me.cboPage5_01.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage5_01.Properties.Appearance.Options.UseFont = True
        Me.cboPage5_01.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage5_01.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboPage5_01.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject7, "", Nothing, Nothing, True)})
        Me.cboPage5_01.Properties.Items.AddRange(New Object() {"Y", "N"})
        Me.cboPage5_01.Properties.ReadOnly = True
        Me.cboPage5_01.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboPage5_01.Size = New System.Drawing.Size(47, 24)
        Me.cboPage5_01.TabIndex = 1
        Me.cboPage5_01.Tag = "e_sign_invoice"
        '
        'LabelControl63
        '
        Me.LabelControl63.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl63.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl63.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl63.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl63.Location = New System.Drawing.Point(19, 191)
        Me.LabelControl63.Name = "LabelControl63"
        Me.LabelControl63.Size = New System.Drawing.Size(649, 21)
        Me.LabelControl63.TabIndex = 62
        Me.LabelControl63.Text = "6. Capture e-Signature on  Payment"
        '
        'LabelControl62
        '
        Me.LabelControl62.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl62.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl62.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl62.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl62.Location = New System.Drawing.Point(19, 155)
        Me.LabelControl62.Name = "LabelControl62"
        Me.LabelControl62.Size = New System.Drawing.Size(649, 21)
        Me.LabelControl62.TabIndex = 61
        Me.LabelControl62.Text = "5. Capture e-Signature on Bill of Lading"
        '
        'LabelControl61
        '
        Me.LabelControl61.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl61.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl61.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl61.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl61.Location = New System.Drawing.Point(19, 119)
        Me.LabelControl61.Name = "LabelControl61"
        Me.LabelControl61.Size = New System.Drawing.Size(649, 21)
        Me.LabelControl61.TabIndex = 60
        Me.LabelControl61.Text = "4. Capture e-Signature on  LP Transfer/Dailly/Monthly Checklist"
        '
        'LabelControl60
        '
        Me.LabelControl60.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl60.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl60.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl60.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl60.Location = New System.Drawing.Point(19, 85)
        Me.LabelControl60.Name = "LabelControl60"
        Me.LabelControl60.Size = New System.Drawing.Size(649, 21)
        Me.LabelControl60.TabIndex = 59
        Me.LabelControl60.Text = "3. Capture e-Signature on  LP Hose/Piping Check"
        '
        'LabelControl59
        '
        Me.LabelControl59.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl59.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl59.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl59.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl59.Location = New System.Drawing.Point(19, 51)
        Me.LabelControl59.Name = "LabelControl59"
        Me.LabelControl59.Size = New System.Drawing.Size(649, 21)
        Me.LabelControl59.TabIndex = 58
        Me.LabelControl59.Text = "2. Capture e-Signature on  Vehicle Inspection Report"
        '
        'LabelControl58
        '
        Me.LabelControl58.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl58.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl58.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl58.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl58.Location = New System.Drawing.Point(19, 17)
        Me.LabelControl58.Name = "LabelControl58"
        Me.LabelControl58.Size = New System.Drawing.Size(649, 21)
        Me.LabelControl58.TabIndex = 57
        Me.LabelControl58.Text = "1. Capture e-Signature on Invoice"
        '
        'pge9
        '
        Me.pge9.Controls.Add(Me.cboPage6_07)
        Me.pge9.Controls.Add(Me.LabelControl70)
        Me.pge9.Controls.Add(Me.cboPage6_06)
        Me.pge9.Controls.Add(Me.cboPage6_05)
        Me.pge9.Controls.Add(Me.cboPage6_04)
        Me.pge9.Controls.Add(Me.cboPage6_03)
        Me.pge9.Controls.Add(Me.cboPage6_02)
        Me.pge9.Controls.Add(Me.LabelControl69)
        Me.pge9.Controls.Add(Me.LabelControl68)
        Me.pge9.Controls.Add(Me.LabelControl67)
        Me.pge9.Controls.Add(Me.LabelControl66)
        Me.pge9.Controls.Add(Me.LabelControl65)
        Me.pge9.Controls.Add(Me.cboPage6_01)
        Me.pge9.Controls.Add(Me.LabelControl64)
        Me.pge9.Name = "pge9"
        Me.pge9.Size = New System.Drawing.Size(781, 449)
        Me.pge9.Text = "XtraTabPage1"
        '
        'cboPage6_06
        '
        Me.cboPage6_06.EditValue = "Y"
        Me.cboPage6_06.Location = New System.Drawing.Point(706, 188)
        Me.cboPage6_06.MenuManager = Me.BarManager1
        Me.cboPage6_06.Name = "cboPage6_06"
        Me.cboPage6_06.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage6_06.Properties.Appearance.Options.UseFont = True
        Me.cboPage6_06.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage6_06.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboPage6_06.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject8, "", Nothing, Nothing, True)})
        Me.cboPage6_06.Properties.Items.AddRange(New Object() {"Y", "N"})
        Me.cboPage6_06.Properties.ReadOnly = True
        Me.cboPage6_06.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboPage6_06.Size = New System.Drawing.Size(47, 24)
        Me.cboPage6_06.TabIndex = 6
        Me.cboPage6_06.Tag = "Prompt_Comment"
        '
        'cboPage6_05
        '
        Me.cboPage6_05.EditValue = "Y"
        Me.cboPage6_05.Location = New System.Drawing.Point(706, 152)
        Me.cboPage6_05.MenuManager = Me.BarManager1
        Me.cboPage6_05.Name = "cboPage6_05"
        Me.cboPage6_05.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage6_05.Properties.Appearance.Options.UseFont = True
        Me.cboPage6_05.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage6_05.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboPage6_05.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject9, "", Nothing, Nothing, True)})
        Me.cboPage6_05.Properties.Items.AddRange(New Object() {"Y", "N"})
        Me.cboPage6_05.Properties.ReadOnly = True
        Me.cboPage6_05.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboPage6_05.Size = New System.Drawing.Size(47, 24)
        Me.cboPage6_05.TabIndex = 5
        Me.cboPage6_05.Tag = "Prompt_Terms"
        '
        'cboPage6_04
        '
        Me.cboPage6_04.EditValue = "Y"
        Me.cboPage6_04.Location = New System.Drawing.Point(706, 116)
        Me.cboPage6_04.MenuManager = Me.BarManager1
        Me.cboPage6_04.Name = "cboPage6_04"
        Me.cboPage6_04.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage6_04.Properties.Appearance.Options.UseFont = True
        Me.cboPage6_04.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage6_04.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboPage6_04.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject10, "", Nothing, Nothing, True)})
        Me.cboPage6_04.Properties.Items.AddRange(New Object() {"Y", "N"})
        Me.cboPage6_04.Properties.ReadOnly = True
        Me.cboPage6_04.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboPage6_04.Size = New System.Drawing.Size(47, 24)
        Me.cboPage6_04.TabIndex = 4
        Me.cboPage6_04.Tag = "Prompt_Cust_Ac_Status"
        '
        'cboPage6_03
        '
        Me.cboPage6_03.EditValue = "A"
        Me.cboPage6_03.Location = New System.Drawing.Point(706, 82)
        Me.cboPage6_03.MenuManager = Me.BarManager1
        Me.cboPage6_03.Name = "cboPage6_03"
        Me.cboPage6_03.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage6_03.Properties.Appearance.Options.UseFont = True
        Me.cboPage6_03.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage6_03.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboPage6_03.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject11, "", Nothing, Nothing, True)})
        Me.cboPage6_03.Properties.Items.AddRange(New Object() {"A", "O"})
        Me.cboPage6_03.Properties.ReadOnly = True
        Me.cboPage6_03.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboPage6_03.Size = New System.Drawing.Size(47, 24)
        Me.cboPage6_03.TabIndex = 3
        Me.cboPage6_03.Tag = "Prompt_Booking"
        '
        'cboPage6_02
        '
        Me.cboPage6_02.EditValue = "4"
        Me.cboPage6_02.Location = New System.Drawing.Point(706, 48)
        Me.cboPage6_02.MenuManager = Me.BarManager1
        Me.cboPage6_02.Name = "cboPage6_02"
        Me.cboPage6_02.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage6_02.Properties.Appearance.Options.UseFont = True
        Me.cboPage6_02.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage6_02.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboPage6_02.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject12, "", Nothing, Nothing, True)})
        Me.cboPage6_02.Properties.Items.AddRange(New Object() {"1", "2", "3", "4"})
        Me.cboPage6_02.Properties.ReadOnly = True
        Me.cboPage6_02.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboPage6_02.Size = New System.Drawing.Size(47, 24)
        Me.cboPage6_02.TabIndex = 2
        Me.cboPage6_02.Tag = "Default_Trans_Type"
        '
        'LabelControl69
        '
        Me.LabelControl69.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl69.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl69.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl69.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl69.Location = New System.Drawing.Point(19, 191)
        Me.LabelControl69.Name = "LabelControl69"
        Me.LabelControl69.Size = New System.Drawing.Size(649, 21)
        Me.LabelControl69.TabIndex = 63
        Me.LabelControl69.Text = "6. Prompt for Invoice Comment (Y=Yes, N=No)"
        '
        'LabelControl68
        '
        Me.LabelControl68.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl68.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl68.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl68.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl68.Location = New System.Drawing.Point(19, 155)
        Me.LabelControl68.Name = "LabelControl68"
        Me.LabelControl68.Size = New System.Drawing.Size(649, 21)
        Me.LabelControl68.TabIndex = 62
        Me.LabelControl68.Text = "5. Prompt for Terms (Y=Yes, N=Use Customer Default)"
        '
        'LabelControl67
        '
        Me.LabelControl67.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl67.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl67.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl67.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl67.Location = New System.Drawing.Point(19, 119)
        Me.LabelControl67.Name = "LabelControl67"
        Me.LabelControl67.Size = New System.Drawing.Size(649, 21)
        Me.LabelControl67.TabIndex = 61
        Me.LabelControl67.Text = "4. Prompt for Customer Account Status (Y=Yes, N=Use Customer Default)"
        '
        'LabelControl66
        '
        Me.LabelControl66.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl66.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl66.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl66.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl66.Location = New System.Drawing.Point(19, 85)
        Me.LabelControl66.Name = "LabelControl66"
        Me.LabelControl66.Size = New System.Drawing.Size(649, 21)
        Me.LabelControl66.TabIndex = 60
        Me.LabelControl66.Text = "3. Prompt for Booking (A=Always, O=Only when Booking Exist)"
        '
        'LabelControl65
        '
        Me.LabelControl65.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl65.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl65.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl65.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl65.Location = New System.Drawing.Point(19, 51)
        Me.LabelControl65.Name = "LabelControl65"
        Me.LabelControl65.Size = New System.Drawing.Size(649, 21)
        Me.LabelControl65.TabIndex = 59
        Me.LabelControl65.Text = "2. Use Default Trans Type (1=Charge, 2=Cash, 3=Consignment, 4=Prompt)"
        '
        'cboPage6_01
        '
        Me.cboPage6_01.EditValue = "Y"
        Me.cboPage6_01.Location = New System.Drawing.Point(706, 14)
        Me.cboPage6_01.MenuManager = Me.BarManager1
        Me.cboPage6_01.Name = "cboPage6_01"
        Me.cboPage6_01.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage6_01.Properties.Appearance.Options.UseFont = True
        Me.cboPage6_01.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage6_01.Properties.AppearanceDropDown.Options.UseFont = True
    End Sub

End Class
