Partial Class ChangeTicketControl
    Inherits Energy_Trac._Base

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject5 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject6 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject7 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.LabelControl21.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl21.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl21.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl21.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl21.Location = New System.Drawing.Point(19, 51)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl21.TabIndex = 80
        Me.LabelControl21.Text = "2.  Allow driver to enter a price on a Delivery Document"
        '
        'LabelControl22
        '
        Me.LabelControl22.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl22.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl22.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl22.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl22.Location = New System.Drawing.Point(19, 17)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl22.TabIndex = 79
        Me.LabelControl22.Text = "1.  Allow host system to automatically bill from Delivery Documents"
        '
        'cboPage2_01
        '
        Me.cboPage2_01.EditValue = "N"
        Me.cboPage2_01.Location = New System.Drawing.Point(706, 14)
        Me.cboPage2_01.MenuManager = Me.BarManager1
        Me.cboPage2_01.Name = "cboPage2_01"
        Me.cboPage2_01.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage2_01.Properties.Appearance.Options.UseFont = True
        Me.cboPage2_01.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage2_01.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboPage2_01.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, "", Nothing, Nothing, True)})
        Me.cboPage2_01.Properties.Items.AddRange(New Object() {"Y", "N"})
        Me.cboPage2_01.Properties.ReadOnly = True
        Me.cboPage2_01.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboPage2_01.Size = New System.Drawing.Size(47, 24)
        Me.cboPage2_01.TabIndex = 1
        Me.cboPage2_01.Tag = "ok_to_bill"
        '
        'pge3
        '
        Me.pge3.Controls.Add(Me.txtPage3_12)
        Me.pge3.Controls.Add(Me.LabelControl57)
        Me.pge3.Controls.Add(Me.cboPage3_11)
        Me.pge3.Controls.Add(Me.LabelControl56)
        Me.pge3.Controls.Add(Me.txtPage3_10)
        Me.pge3.Controls.Add(Me.LabelControl51)
        Me.pge3.Controls.Add(Me.cboPage3_09)
        Me.pge3.Controls.Add(Me.txtPage3_04)
        Me.pge3.Controls.Add(Me.txtPage3_03)
        Me.pge3.Controls.Add(Me.txtPage3_02)
        Me.pge3.Controls.Add(Me.txtPage3_08)
        Me.pge3.Controls.Add(Me.cboPage3_07)
        Me.pge3.Controls.Add(Me.cboPage3_06)
        Me.pge3.Controls.Add(Me.cboPage3_05)
        Me.pge3.Controls.Add(Me.LabelControl24)
        Me.pge3.Controls.Add(Me.LabelControl25)
        Me.pge3.Controls.Add(Me.LabelControl26)
        Me.pge3.Controls.Add(Me.LabelControl27)
        Me.pge3.Controls.Add(Me.LabelControl28)
        Me.pge3.Controls.Add(Me.LabelControl29)
        Me.pge3.Controls.Add(Me.LabelControl30)
        Me.pge3.Controls.Add(Me.LabelControl31)
        Me.pge3.Controls.Add(Me.LabelControl32)
        Me.pge3.Controls.Add(Me.cboPage3_01)
        Me.pge3.Name = "pge3"
        Me.pge3.Size = New System.Drawing.Size(778, 450)
        Me.pge3.Text = "Page 3"
        '
        'txtPage3_12
        '
        Me.txtPage3_12.EditValue = "1"
        Me.txtPage3_12.Location = New System.Drawing.Point(665, 391)
        Me.txtPage3_12.MenuManager = Me.BarManager1
        Me.txtPage3_12.Name = "txtPage3_12"
        Me.txtPage3_12.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage3_12.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage3_12.Properties.Appearance.Options.UseFont = True
        Me.txtPage3_12.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage3_12.Properties.AutoHeight = False
        Me.txtPage3_12.Properties.ReadOnly = True
        Me.txtPage3_12.Size = New System.Drawing.Size(88, 25)
        Me.txtPage3_12.TabIndex = 12
        Me.txtPage3_12.Tag = "emergency_customer_code"
        '
        'LabelControl57
        '
        Me.LabelControl57.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl57.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl57.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl57.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl57.Location = New System.Drawing.Point(19, 398)
        Me.LabelControl57.Name = "LabelControl57"
        Me.LabelControl57.Size = New System.Drawing.Size(649, 21)
        Me.LabelControl57.TabIndex = 133
        Me.LabelControl57.Text = "12. Emergency Customer Code"
        '
        'cboPage3_11
        '
        Me.cboPage3_11.EditValue = "C"
        Me.cboPage3_11.Location = New System.Drawing.Point(706, 360)
        Me.cboPage3_11.MenuManager = Me.BarManager1
        Me.cboPage3_11.Name = "cboPage3_11"
        Me.cboPage3_11.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage3_11.Properties.Appearance.Options.UseFont = True
        Me.cboPage3_11.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage3_11.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboPage3_11.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject2, "", Nothing, Nothing, True)})
        Me.cboPage3_11.Properties.Items.AddRange(New Object() {"C", "P"})
        Me.cboPage3_11.Properties.ReadOnly = True
        Me.cboPage3_11.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboPage3_11.Size = New System.Drawing.Size(47, 24)
        Me.cboPage3_11.TabIndex = 11
        Me.cboPage3_11.Tag = "emerg_phone_CT_or_Pers"
        '
        'LabelControl56
        '
        Me.LabelControl56.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl56.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl56.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl56.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl56.Location = New System.Drawing.Point(19, 363)
        Me.LabelControl56.Name = "LabelControl56"
        Me.LabelControl56.Size = New System.Drawing.Size(649, 21)
        Me.LabelControl56.TabIndex = 131
        Me.LabelControl56.Text = "11. Is The Emergency Phone number of Chemtrec/PERS "
        '
        'txtPage3_10
        '
        Me.txtPage3_10.EditValue = "1"
        Me.txtPage3_10.Location = New System.Drawing.Point(617, 322)
        Me.txtPage3_10.MenuManager = Me.BarManager1
        Me.txtPage3_10.Name = "txtPage3_10"
        Me.txtPage3_10.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage3_10.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage3_10.Properties.Appearance.Options.UseFont = True
        Me.txtPage3_10.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage3_10.Properties.AutoHeight = False
        Me.txtPage3_10.Properties.ReadOnly = True
        Me.txtPage3_10.Size = New System.Drawing.Size(136, 25)
        Me.txtPage3_10.TabIndex = 10
        Me.txtPage3_10.Tag = "CT_PERS_phone_number"
        '
        'LabelControl51
        '
        Me.LabelControl51.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl51.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl51.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl51.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl51.Location = New System.Drawing.Point(19, 325)
        Me.LabelControl51.Name = "LabelControl51"
        Me.LabelControl51.Size = New System.Drawing.Size(649, 21)
        Me.LabelControl51.TabIndex = 129
        Me.LabelControl51.Text = "10. Chemtrec/PERS phone number"
        '
        'cboPage3_09
        '
        Me.cboPage3_09.EditValue = "N"
        Me.cboPage3_09.Location = New System.Drawing.Point(706, 286)
        Me.cboPage3_09.MenuManager = Me.BarManager1
        Me.cboPage3_09.Name = "cboPage3_09"
        Me.cboPage3_09.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage3_09.Properties.Appearance.Options.UseFont = True
        Me.cboPage3_09.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage3_09.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboPage3_09.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject3, "", Nothing, Nothing, True)})
        Me.cboPage3_09.Properties.Items.AddRange(New Object() {"Y", "N"})
        Me.cboPage3_09.Properties.ReadOnly = True
        Me.cboPage3_09.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboPage3_09.Size = New System.Drawing.Size(47, 24)
        Me.cboPage3_09.TabIndex = 9
        Me.cboPage3_09.Tag = "printdeldoctotals"
        '
        'txtPage3_04
        '
        Me.txtPage3_04.EditValue = "49950"
        Me.txtPage3_04.Location = New System.Drawing.Point(665, 116)
        Me.txtPage3_04.MenuManager = Me.BarManager1
        Me.txtPage3_04.Name = "txtPage3_04"
        Me.txtPage3_04.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage3_04.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage3_04.Properties.Appearance.Options.UseFont = True
        Me.txtPage3_04.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage3_04.Properties.AutoHeight = False
        Me.txtPage3_04.Properties.Mask.EditMask = "f0"
        Me.txtPage3_04.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtPage3_04.Properties.ReadOnly = True
        Me.txtPage3_04.Size = New System.Drawing.Size(88, 25)
        Me.txtPage3_04.TabIndex = 4
        Me.txtPage3_04.Tag = "disc_allowed_ledger_code "
        '
        'txtPage3_03
        '
        Me.txtPage3_03.EditValue = "11300"
        Me.txtPage3_03.Location = New System.Drawing.Point(665, 82)
        Me.txtPage3_03.MenuManager = Me.BarManager1
        Me.txtPage3_03.Name = "txtPage3_03"
        Me.txtPage3_03.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage3_03.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage3_03.Properties.Appearance.Options.UseFont = True
        Me.txtPage3_03.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage3_03.Properties.AutoHeight = False
        Me.txtPage3_03.Properties.Mask.EditMask = "f0"
        Me.txtPage3_03.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtPage3_03.Properties.ReadOnly = True
        Me.txtPage3_03.Size = New System.Drawing.Size(88, 25)
        Me.txtPage3_03.TabIndex = 3
        Me.txtPage3_03.Tag = "pay_on_acct_ledger_code"
        '
        'txtPage3_02
        '
        Me.txtPage3_02.EditValue = "1"
        Me.txtPage3_02.Location = New System.Drawing.Point(665, 48)
        Me.txtPage3_02.MenuManager = Me.BarManager1
        Me.txtPage3_02.Name = "txtPage3_02"
        Me.txtPage3_02.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage3_02.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage3_02.Properties.Appearance.Options.UseFont = True
        Me.txtPage3_02.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage3_02.Properties.AutoHeight = False
        Me.txtPage3_02.Properties.Mask.EditMask = "f0"
        Me.txtPage3_02.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtPage3_02.Properties.ReadOnly = True
        Me.txtPage3_02.Size = New System.Drawing.Size(88, 25)
        Me.txtPage3_02.TabIndex = 2
        Me.txtPage3_02.Tag = "cshd_code"
        '
        'txtPage3_08
        '
        Me.txtPage3_08.EditValue = "0.0000"
        Me.txtPage3_08.Location = New System.Drawing.Point(665, 252)
        Me.txtPage3_08.MenuManager = Me.BarManager1
        Me.txtPage3_08.Name = "txtPage3_08"
        Me.txtPage3_08.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage3_08.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage3_08.Properties.Appearance.Options.UseFont = True
        Me.txtPage3_08.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage3_08.Properties.AutoHeight = False
        Me.txtPage3_08.Properties.Mask.EditMask = "n3"
        Me.txtPage3_08.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtPage3_08.Properties.ReadOnly = True
        Me.txtPage3_08.Size = New System.Drawing.Size(88, 25)
        Me.txtPage3_08.TabIndex = 8
        Me.txtPage3_08.Tag = "prepaid_sales_tax_% "
        '
        'cboPage3_07
        '
        Me.cboPage3_07.EditValue = "Y"
        Me.cboPage3_07.Location = New System.Drawing.Point(706, 218)
        Me.cboPage3_07.MenuManager = Me.BarManager1
        Me.cboPage3_07.Name = "cboPage3_07"
        Me.cboPage3_07.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage3_07.Properties.Appearance.Options.UseFont = True
        Me.cboPage3_07.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage3_07.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboPage3_07.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject4, "", Nothing, Nothing, True)})
        Me.cboPage3_07.Properties.Items.AddRange(New Object() {"Y", "N"})
        Me.cboPage3_07.Properties.ReadOnly = True
        Me.cboPage3_07.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboPage3_07.Size = New System.Drawing.Size(47, 24)
        Me.cboPage3_07.TabIndex = 7
        Me.cboPage3_07.Tag = "price_levels_for_cust    "
        '
        'cboPage3_06
        '
        Me.cboPage3_06.EditValue = "N"
        Me.cboPage3_06.Location = New System.Drawing.Point(706, 184)
        Me.cboPage3_06.MenuManager = Me.BarManager1
        Me.cboPage3_06.Name = "cboPage3_06"
        Me.cboPage3_06.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage3_06.Properties.Appearance.Options.UseFont = True
        Me.cboPage3_06.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage3_06.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboPage3_06.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject5, "", Nothing, Nothing, True)})
        Me.cboPage3_06.Properties.Items.AddRange(New Object() {"Y", "N"})
        Me.cboPage3_06.Properties.ReadOnly = True
        Me.cboPage3_06.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboPage3_06.Size = New System.Drawing.Size(47, 24)
        Me.cboPage3_06.TabIndex = 6
        Me.cboPage3_06.Tag = "allow_driver_select_terms"
        '
        'cboPage3_05
        '
        Me.cboPage3_05.EditValue = "Y"
        Me.cboPage3_05.Location = New System.Drawing.Point(706, 150)
        Me.cboPage3_05.MenuManager = Me.BarManager1
        Me.cboPage3_05.Name = "cboPage3_05"
        Me.cboPage3_05.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage3_05.Properties.Appearance.Options.UseFont = True
        Me.cboPage3_05.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage3_05.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboPage3_05.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject6, "", Nothing, Nothing, True)})
        Me.cboPage3_05.Properties.Items.AddRange(New Object() {"Y", "N"})
        Me.cboPage3_05.Properties.ReadOnly = True
        Me.cboPage3_05.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboPage3_05.Size = New System.Drawing.Size(47, 24)
        Me.cboPage3_05.TabIndex = 5
        Me.cboPage3_05.Tag = "print_terms_on_invoice"
        '
        'LabelControl24
        '
        Me.LabelControl24.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl24.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl24.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl24.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl24.Location = New System.Drawing.Point(19, 289)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl24.TabIndex = 114
        Me.LabelControl24.Text = "9.  Display Delivery Document totals"
        '
        'LabelControl25
        '
        Me.LabelControl25.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl25.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl25.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl25.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl25.Location = New System.Drawing.Point(19, 255)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl25.TabIndex = 113
        Me.LabelControl25.Text = "8.  Auto apply Prepaid Sales Tax to selected items ($/gal. 0.0000 = No Prepaid Sa" & _
            "les Tax)"
        '
        'LabelControl26
        '
        Me.LabelControl26.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl26.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl26.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl26.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl26.Location = New System.Drawing.Point(19, 221)
        Me.LabelControl26.Name = "LabelControl26"
        Me.LabelControl26.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl26.TabIndex = 112
        Me.LabelControl26.Text = "7.  Setup Price Levels for customers (Summit users only)"
        '
        'LabelControl27
        '
        Me.LabelControl27.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl27.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl27.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl27.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl27.Location = New System.Drawing.Point(19, 187)
        Me.LabelControl27.Name = "LabelControl27"
        Me.LabelControl27.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl27.TabIndex = 111
        Me.LabelControl27.Text = "6.  Allow driver to select TERMS even on a cash invoice"
        '
        'LabelControl28
        '
        Me.LabelControl28.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl28.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl28.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl28.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl28.Location = New System.Drawing.Point(19, 153)
        Me.LabelControl28.Name = "LabelControl28"
        Me.LabelControl28.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl28.TabIndex = 110
        Me.LabelControl28.Text = "5.  Print full disclosure of TERMS on the invoice"
        '
        'LabelControl29
        '
        Me.LabelControl29.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl29.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl29.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl29.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl29.Location = New System.Drawing.Point(19, 119)
        Me.LabelControl29.Name = "LabelControl29"
        Me.LabelControl29.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl29.TabIndex = 109
        Me.LabelControl29.Text = "4.  Standard General Ledger Code for discounts"
        '
        'LabelControl30
        '
        Me.LabelControl30.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl30.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl30.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl30.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl30.Location = New System.Drawing.Point(19, 85)
        Me.LabelControl30.Name = "LabelControl30"
        Me.LabelControl30.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl30.TabIndex = 108
        Me.LabelControl30.Text = "3.  Standard General Ledger Code for payment on account"
        '
        'LabelControl31
        '
        Me.LabelControl31.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl31.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl31.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl31.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl31.Location = New System.Drawing.Point(19, 51)
        Me.LabelControl31.Name = "LabelControl31"
        Me.LabelControl31.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl31.TabIndex = 107
        Me.LabelControl31.Text = "2.  Standard General Ledger Code for cash discounts"
        '
        'LabelControl32
        '
        Me.LabelControl32.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl32.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl32.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl32.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl32.Location = New System.Drawing.Point(19, 17)
        Me.LabelControl32.Name = "LabelControl32"
        Me.LabelControl32.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl32.TabIndex = 106
        Me.LabelControl32.Text = "1.  Display a list of customer’s degree day tanks on invoice screen"
        '
        'cboPage3_01
        '
        Me.cboPage3_01.EditValue = "N"
        Me.cboPage3_01.Location = New System.Drawing.Point(706, 14)
        Me.cboPage3_01.MenuManager = Me.BarManager1
        Me.cboPage3_01.Name = "cboPage3_01"
        Me.cboPage3_01.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage3_01.Properties.Appearance.Options.UseFont = True
        Me.cboPage3_01.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage3_01.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboPage3_01.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject7, "", Nothing, Nothing, True)})
        Me.cboPage3_01.Properties.Items.AddRange(New Object() {"Y", "N"})
        Me.cboPage3_01.Properties.ReadOnly = True
        Me.cboPage3_01.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboPage3_01.Size = New System.Drawing.Size(47, 24)
        Me.cboPage3_01.TabIndex = 1
        Me.cboPage3_01.Tag = "show_tanks_on_invoice"
        '
        'pge4
        '
        Me.pge4.Controls.Add(Me.MemoEdit1)
        Me.pge4.Controls.Add(Me.txtTerms)
        Me.pge4.Controls.Add(Me.lblTerms)
        Me.pge4.Name = "pge4"
        Me.pge4.Size = New System.Drawing.Size(778, 450)
        Me.pge4.Text = "Terms"
        '
        'MemoEdit1
        '
        Me.MemoEdit1.Location = New System.Drawing.Point(40, 62)
        Me.MemoEdit1.MenuManager = Me.BarManager1
        Me.MemoEdit1.Name = "MemoEdit1"
        Me.MemoEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.MemoEdit1.Properties.Appearance.Options.UseFont = True
        Me.MemoEdit1.Properties.ReadOnly = True
        Me.MemoEdit1.Size = New System.Drawing.Size(691, 319)
        Me.MemoEdit1.TabIndex = 1
        Me.MemoEdit1.Tag = "Terms Message"
        '
        'txtTerms
        '
        Me.txtTerms.EditValue = ""
        Me.txtTerms.Location = New System.Drawing.Point(40, 62)
        Me.txtTerms.MenuManager = Me.BarManager1
        Me.txtTerms.Name = "txtTerms"
        Me.txtTerms.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtTerms.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtTerms.Properties.Appearance.Options.UseFont = True
        Me.txtTerms.Properties.Appearance.Options.UseForeColor = True
        Me.txtTerms.Properties.Appearance.Options.UseTextOptions = True
        Me.txtTerms.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.txtTerms.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.txtTerms.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtTerms.Properties.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.txtTerms.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.txtTerms.Properties.AppearanceFocused.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.txtTerms.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtTerms.Properties.AppearanceReadOnly.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.txtTerms.Properties.AutoHeight = False
        Me.txtTerms.Properties.ReadOnly = True
        Me.txtTerms.Size = New System.Drawing.Size(691, 319)
        Me.txtTerms.TabIndex = 42
        Me.txtTerms.Visible = False
        '
        'lblTerms
        '
        Me.lblTerms.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.lblTerms.Location = New System.Drawing.Point(40, 38)
        Me.lblTerms.Name = "lblTerms"
        Me.lblTerms.Size = New System.Drawing.Size(109, 19)
        Me.lblTerms.TabIndex = 43
        Me.lblTerms.Text = "Terms Message"
        '
        'pge5
        '
        Me.pge5.Controls.Add(Me.txtPriceLevel6)
        Me.pge5.Controls.Add(Me.txtPriceLevel5)
        Me.pge5.Controls.Add(Me.LabelControl37)
        Me.pge5.Controls.Add(Me.LabelControl38)
        Me.pge5.Controls.Add(Me.txtPriceLevel4)
        Me.pge5.Controls.Add(Me.txtPriceLevel3)
        Me.pge5.Controls.Add(Me.txtPriceLevel2)
        Me.pge5.Controls.Add(Me.LabelControl34)
        Me.pge5.Controls.Add(Me.LabelControl35)
        Me.pge5.Controls.Add(Me.LabelControl36)
        Me.pge5.Controls.Add(Me.txtPriceLevel1)
        Me.pge5.Controls.Add(Me.LabelControl33)
        Me.pge5.Name = "pge5"
        Me.pge5.Size = New System.Drawing.Size(778, 450)
        Me.pge5.Text = "Price Level"
        '
        'txtPriceLevel6
        '
        Me.txtPriceLevel6.EditValue = "N"
        Me.txtPriceLevel6.Location = New System.Drawing.Point(622, 194)
        Me.txtPriceLevel6.MenuManager = Me.BarManager1
        Me.txtPriceLevel6.Name = "txtPriceLevel6"
        Me.txtPriceLevel6.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPriceLevel6.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPriceLevel6.Properties.Appearance.Options.UseFont = True
        Me.txtPriceLevel6.Properties.Appearance.Options.UseForeColor = True
        Me.txtPriceLevel6.Properties.AutoHeight = False
        Me.txtPriceLevel6.Properties.ReadOnly = True
        Me.txtPriceLevel6.Size = New System.Drawing.Size(131, 25)
        Me.txtPriceLevel6.TabIndex = 6
        Me.txtPriceLevel6.Tag = "price_level6"
        '
        'txtPriceLevel5
        '
        Me.txtPriceLevel5.EditValue = "N"
        Me.txtPriceLevel5.Location = New System.Drawing.Point(622, 160)
        Me.txtPriceLevel5.MenuManager = Me.BarManager1
        Me.txtPriceLevel5.Name = "txtPriceLevel5"
        Me.txtPriceLevel5.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPriceLevel5.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPriceLevel5.Properties.Appearance.Options.UseFont = True
        Me.txtPriceLevel5.Properties.Appearance.Options.UseForeColor = True
        Me.txtPriceLevel5.Properties.AutoHeight = False
        Me.txtPriceLevel5.Properties.ReadOnly = True
        Me.txtPriceLevel5.Size = New System.Drawing.Size(131, 25)
        Me.txtPriceLevel5.TabIndex = 5
        Me.txtPriceLevel5.Tag = "price_level5"
        '
        'LabelControl37
        '
        Me.LabelControl37.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl37.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl37.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl37.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl37.Location = New System.Drawing.Point(19, 197)
        Me.LabelControl37.Name = "LabelControl37"
        Me.LabelControl37.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl37.TabIndex = 135
        Me.LabelControl37.Text = "6.  Pricing Level 6"
        '
        'LabelControl38
        '
        Me.LabelControl38.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl38.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl38.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl38.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl38.Location = New System.Drawing.Point(19, 163)
        Me.LabelControl38.Name = "LabelControl38"
        Me.LabelControl38.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl38.TabIndex = 134
        Me.LabelControl38.Text = "5.  Pricing Level 5"
        '
        'txtPriceLevel4
        '
        Me.txtPriceLevel4.EditValue = "N"
        Me.txtPriceLevel4.Location = New System.Drawing.Point(622, 126)
        Me.txtPriceLevel4.MenuManager = Me.BarManager1
        Me.txtPriceLevel4.Name = "txtPriceLevel4"
        Me.txtPriceLevel4.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPriceLevel4.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPriceLevel4.Properties.Appearance.Options.UseFont = True
        Me.txtPriceLevel4.Properties.Appearance.Options.UseForeColor = True
    End Sub

End Class
