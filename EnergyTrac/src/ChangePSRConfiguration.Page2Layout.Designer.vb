Partial Public Class ChangePSRConfiguration
    Inherits Energy_Trac._Base

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim Serialization3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim Serialization13 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim Serialization7 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim Serialization4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim Serialization5 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim Serialization6 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim Serialization10 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim Serialization9 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim Serialization8 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        '
        'txtPage1_04
        '
        Me.txtPage1_04.TabIndex = 4
        Me.txtPage1_04.Tag = "bill_date"
        '
        'txtPage1_10
        '
        Me.txtPage1_10.EditValue = "2"
        Me.txtPage1_10.Location = New System.Drawing.Point(706, 329)
        Me.txtPage1_10.MenuManager = Me.BarManager1
        Me.txtPage1_10.Name = "txtPage1_10"
        Me.txtPage1_10.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage1_10.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage1_10.Properties.Appearance.Options.UseFont = True
        Me.txtPage1_10.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage1_10.Properties.AutoHeight = False
        Me.txtPage1_10.Properties.Mask.EditMask = "d"
        Me.txtPage1_10.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtPage1_10.Properties.ReadOnly = True
        Me.txtPage1_10.Size = New System.Drawing.Size(47, 25)
        Me.txtPage1_10.TabIndex = 10
        Me.txtPage1_10.Tag = "mtr_if_num"
        '
        'txtPage1_03
        '
        Me.txtPage1_03.EditValue = "Summit"
        Me.txtPage1_03.Location = New System.Drawing.Point(665, 90)
        Me.txtPage1_03.MenuManager = Me.BarManager1
        Me.txtPage1_03.Name = "txtPage1_03"
        Me.txtPage1_03.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage1_03.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage1_03.Properties.Appearance.Options.UseFont = True
        Me.txtPage1_03.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage1_03.Properties.AutoHeight = False
        Me.txtPage1_03.Properties.Mask.EditMask = "\w{0,20}"
        Me.txtPage1_03.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.txtPage1_03.Properties.ReadOnly = True
        Me.txtPage1_03.Size = New System.Drawing.Size(88, 25)
        Me.txtPage1_03.TabIndex = 3
        Me.txtPage1_03.Tag = "host_type"
        '
        'cboPage1_12
        '
        Me.cboPage1_12.EditValue = "N"
        Me.cboPage1_12.Location = New System.Drawing.Point(706, 391)
        Me.cboPage1_12.MenuManager = Me.BarManager1
        Me.cboPage1_12.Name = "cboPage1_12"
        Me.cboPage1_12.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage1_12.Properties.Appearance.Options.UseFont = True
        Me.cboPage1_12.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage1_12.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboPage1_12.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboPage1_12.Properties.Items.AddRange(New Object() {"Y", "N"})
        Me.cboPage1_12.Properties.ReadOnly = True
        Me.cboPage1_12.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cboPage1_12.Size = New System.Drawing.Size(47, 24)
        Me.cboPage1_12.TabIndex = 12
        Me.cboPage1_12.Tag = "enable_auto_split_LCMID"
        '
        'cboPage1_02
        '
        Me.cboPage1_02.EditValue = "Y"
        Me.cboPage1_02.Location = New System.Drawing.Point(706, 57)
        Me.cboPage1_02.MenuManager = Me.BarManager1
        Me.cboPage1_02.Name = "cboPage1_02"
        Me.cboPage1_02.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage1_02.Properties.Appearance.Options.UseFont = True
        Me.cboPage1_02.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage1_02.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboPage1_02.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), Serialization3, "", Nothing, Nothing, True)})
        Me.cboPage1_02.Properties.Items.AddRange(New Object() {"Y", "N"})
        Me.cboPage1_02.Properties.ReadOnly = True
        Me.cboPage1_02.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cboPage1_02.Size = New System.Drawing.Size(47, 24)
        Me.cboPage1_02.TabIndex = 2
        Me.cboPage1_02.Tag = "degreedays"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl8.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl8.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl8.Location = New System.Drawing.Point(19, 393)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl8.TabIndex = 91
        Me.LabelControl8.Text = "12. Enable Auto-Splitting of LCR/MID:COM gallons"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl9.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl9.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl9.Location = New System.Drawing.Point(19, 366)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl9.TabIndex = 90
        Me.LabelControl9.Text = "11. Which meter interface? 0=None 1=SmartLink 2=LCR 3=eCount 4=8000"
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl10.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl10.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl10.Location = New System.Drawing.Point(19, 332)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl10.TabIndex = 89
        Me.LabelControl10.Text = "10. Does this tankwagon have a meter interface? (0=No Meters 1,2=Number of Meters" & _
            ")"
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl11.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl11.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl11.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl11.Location = New System.Drawing.Point(19, 298)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl11.TabIndex = 88
        Me.LabelControl11.Text = "9.  Last receipt of payment ticket number used"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl1.Location = New System.Drawing.Point(19, 264)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl1.TabIndex = 87
        Me.LabelControl1.Text = "8.  Last delivery document number used"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl2.Location = New System.Drawing.Point(19, 230)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl2.TabIndex = 86
        Me.LabelControl2.Text = "7.  Last transfer ticket number used"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl6.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl6.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl6.Location = New System.Drawing.Point(19, 196)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl6.TabIndex = 85
        Me.LabelControl6.Text = "6.  Last bill of lading ticket number used"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl7.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl7.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl7.Location = New System.Drawing.Point(19, 162)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl7.TabIndex = 84
        Me.LabelControl7.Text = "5.  Last sales ticket number used"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl4.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl4.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl4.Location = New System.Drawing.Point(19, 128)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl4.TabIndex = 83
        Me.LabelControl4.Text = "4.  Current billing date for sales tickets"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl5.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl5.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl5.Location = New System.Drawing.Point(19, 94)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl5.TabIndex = 82
        Me.LabelControl5.Text = "3.  Office A/R System:  SUMMIT, AGRIS, OTHER"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl3.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl3.Location = New System.Drawing.Point(19, 60)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl3.TabIndex = 81
        Me.LabelControl3.Text = "2.  Do you use degree day/tank routing?"
        '
        'lblLabel1
        '
        Me.lblLabel1.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.lblLabel1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblLabel1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblLabel1.Location = New System.Drawing.Point(19, 26)
        Me.lblLabel1.Name = "lblLabel1"
        Me.lblLabel1.Size = New System.Drawing.Size(640, 21)
        Me.lblLabel1.TabIndex = 80
        Me.lblLabel1.Text = "1.  Default state code for sales tax"
        '
        'tab2
        '
        Me.tab2.Controls.Add(Me.cboPage2_13)
        Me.tab2.Controls.Add(Me.LabelControl104)
        Me.tab2.Controls.Add(Me.cboPage2_01)
        Me.tab2.Controls.Add(Me.cboPage2_11)
        Me.tab2.Controls.Add(Me.cboPage2_10)
        Me.tab2.Controls.Add(Me.cboPage2_09)
        Me.tab2.Controls.Add(Me.cboPage2_08)
        Me.tab2.Controls.Add(Me.txtPage2_07)
        Me.tab2.Controls.Add(Me.txtPage2_06)
        Me.tab2.Controls.Add(Me.txtPage2_05)
        Me.tab2.Controls.Add(Me.txtPage2_04)
        Me.tab2.Controls.Add(Me.txtPage2_03)
        Me.tab2.Controls.Add(Me.cboPage2_12)
        Me.tab2.Controls.Add(Me.cboPage2_02)
        Me.tab2.Controls.Add(Me.LabelControl12)
        Me.tab2.Controls.Add(Me.LabelControl13)
        Me.tab2.Controls.Add(Me.LabelControl14)
        Me.tab2.Controls.Add(Me.LabelControl15)
        Me.tab2.Controls.Add(Me.LabelControl16)
        Me.tab2.Controls.Add(Me.LabelControl17)
        Me.tab2.Controls.Add(Me.LabelControl18)
        Me.tab2.Controls.Add(Me.LabelControl19)
        Me.tab2.Controls.Add(Me.LabelControl20)
        Me.tab2.Controls.Add(Me.LabelControl21)
        Me.tab2.Controls.Add(Me.LabelControl22)
        Me.tab2.Controls.Add(Me.LabelControl23)
        Me.tab2.Name = "tab2"
        Me.tab2.Size = New System.Drawing.Size(781, 447)
        Me.tab2.Text = "Page 2"
        '
        'cboPage2_13
        '
        Me.cboPage2_13.EditValue = "Y"
        Me.cboPage2_13.Location = New System.Drawing.Point(706, 57)
        Me.cboPage2_13.MenuManager = Me.BarManager1
        Me.cboPage2_13.Name = "cboPage2_13"
        Me.cboPage2_13.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage2_13.Properties.Appearance.Options.UseFont = True
        Me.cboPage2_13.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage2_13.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboPage2_13.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), Serialization13, "", Nothing, Nothing, True)})
        Me.cboPage2_13.Properties.Items.AddRange(New Object() {"Y", "N"})
        Me.cboPage2_13.Properties.ReadOnly = True
        Me.cboPage2_13.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cboPage2_13.Size = New System.Drawing.Size(47, 24)
        Me.cboPage2_13.TabIndex = 117
        Me.cboPage2_13.Tag = "Use_Invoicefor_Ticket"
        '
        'LabelControl104
        '
        Me.LabelControl104.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl104.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl104.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl104.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl104.Location = New System.Drawing.Point(18, 61)
        Me.LabelControl104.Name = "LabelControl104"
        Me.LabelControl104.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl104.TabIndex = 116
        Me.LabelControl104.Text = "2.  Use Invoice # for Delivery Document #"
        '
        'cboPage2_01
        '
        Me.cboPage2_01.EditValue = "N"
        Me.cboPage2_01.Location = New System.Drawing.Point(706, 24)
        Me.cboPage2_01.MenuManager = Me.BarManager1
        Me.cboPage2_01.Name = "cboPage2_01"
        Me.cboPage2_01.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage2_01.Properties.Appearance.Options.UseFont = True
        Me.cboPage2_01.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage2_01.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboPage2_01.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), Serialization7, "", Nothing, Nothing, True)})
        Me.cboPage2_01.Properties.Items.AddRange(New Object() {"Y", "N"})
        Me.cboPage2_01.Properties.ReadOnly = True
        Me.cboPage2_01.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cboPage2_01.Size = New System.Drawing.Size(47, 24)
        Me.cboPage2_01.TabIndex = 1
        Me.cboPage2_01.Tag = "use_tick_num_for_rec"
        '
        'cboPage2_11
        '
        Me.cboPage2_11.EditValue = "Y"
        Me.cboPage2_11.Location = New System.Drawing.Point(706, 384)
        Me.cboPage2_11.MenuManager = Me.BarManager1
        Me.cboPage2_11.Name = "cboPage2_11"
        Me.cboPage2_11.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage2_11.Properties.Appearance.Options.UseFont = True
        Me.cboPage2_11.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage2_11.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboPage2_11.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), Serialization4, "", Nothing, Nothing, True)})
        Me.cboPage2_11.Properties.Items.AddRange(New Object() {"Y", "N"})
        Me.cboPage2_11.Properties.ReadOnly = True
        Me.cboPage2_11.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cboPage2_11.Size = New System.Drawing.Size(47, 24)
        Me.cboPage2_11.TabIndex = 11
        Me.cboPage2_11.Tag = "auto_receive"
        '
        'cboPage2_10
        '
        Me.cboPage2_10.EditValue = "G"
        Me.cboPage2_10.Location = New System.Drawing.Point(706, 351)
        Me.cboPage2_10.MenuManager = Me.BarManager1
        Me.cboPage2_10.Name = "cboPage2_10"
        Me.cboPage2_10.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage2_10.Properties.Appearance.Options.UseFont = True
        Me.cboPage2_10.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage2_10.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboPage2_10.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), Serialization5, "", Nothing, Nothing, True)})
        Me.cboPage2_10.Properties.Items.AddRange(New Object() {"G", "L"})
        Me.cboPage2_10.Properties.ReadOnly = True
        Me.cboPage2_10.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cboPage2_10.Size = New System.Drawing.Size(47, 24)
        Me.cboPage2_10.TabIndex = 10
        Me.cboPage2_10.Tag = "printsalesjournalgrid"
        '
        'cboPage2_09
        '
        Me.cboPage2_09.EditValue = "Y"
        Me.cboPage2_09.Location = New System.Drawing.Point(706, 321)
        Me.cboPage2_09.MenuManager = Me.BarManager1
        Me.cboPage2_09.Name = "cboPage2_09"
        Me.cboPage2_09.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage2_09.Properties.Appearance.Options.UseFont = True
        Me.cboPage2_09.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage2_09.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboPage2_09.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), Serialization6, "", Nothing, Nothing, True)})
        Me.cboPage2_09.Properties.Items.AddRange(New Object() {"Y", "N"})
        Me.cboPage2_09.Properties.ReadOnly = True
        Me.cboPage2_09.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cboPage2_09.Size = New System.Drawing.Size(47, 24)
        Me.cboPage2_09.TabIndex = 9
        Me.cboPage2_09.Tag = "display_remittance"
        '
        'cboPage2_08
        '
        Me.cboPage2_08.EditValue = "N"
        Me.cboPage2_08.Location = New System.Drawing.Point(706, 290)
        Me.cboPage2_08.MenuManager = Me.BarManager1
        Me.cboPage2_08.Name = "cboPage2_08"
        Me.cboPage2_08.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage2_08.Properties.Appearance.Options.UseFont = True
        Me.cboPage2_08.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage2_08.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboPage2_08.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), Serialization10, "", Nothing, Nothing, True)})
        Me.cboPage2_08.Properties.Items.AddRange(New Object() {"Y", "N"})
        Me.cboPage2_08.Properties.ReadOnly = True
        Me.cboPage2_08.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cboPage2_08.Size = New System.Drawing.Size(47, 24)
        Me.cboPage2_08.TabIndex = 8
        Me.cboPage2_08.Tag = "special_petro_items"
        '
        'txtPage2_07
        '
        Me.txtPage2_07.EditValue = ""
        Me.txtPage2_07.Location = New System.Drawing.Point(665, 255)
        Me.txtPage2_07.MenuManager = Me.BarManager1
        Me.txtPage2_07.Name = "txtPage2_07"
        Me.txtPage2_07.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage2_07.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage2_07.Properties.Appearance.Options.UseFont = True
        Me.txtPage2_07.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage2_07.Properties.AutoHeight = False
        Me.txtPage2_07.Properties.ReadOnly = True
        Me.txtPage2_07.Size = New System.Drawing.Size(88, 25)
        Me.txtPage2_07.TabIndex = 7
        Me.txtPage2_07.Tag = "prem_gas_item"
        '
        'txtPage2_06
        '
        Me.txtPage2_06.EditValue = ""
        Me.txtPage2_06.Location = New System.Drawing.Point(665, 226)
        Me.txtPage2_06.MenuManager = Me.BarManager1
        Me.txtPage2_06.Name = "txtPage2_06"
        Me.txtPage2_06.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage2_06.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage2_06.Properties.Appearance.Options.UseFont = True
        Me.txtPage2_06.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage2_06.Properties.AutoHeight = False
        Me.txtPage2_06.Properties.ReadOnly = True
        Me.txtPage2_06.Size = New System.Drawing.Size(88, 25)
        Me.txtPage2_06.TabIndex = 6
        Me.txtPage2_06.Tag = "unleaded_gasohol_item"
        '
        'txtPage2_05
        '
        Me.txtPage2_05.EditValue = "100000000"
        Me.txtPage2_05.Location = New System.Drawing.Point(665, 194)
        Me.txtPage2_05.MenuManager = Me.BarManager1
        Me.txtPage2_05.Name = "txtPage2_05"
        Me.txtPage2_05.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage2_05.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage2_05.Properties.Appearance.Options.UseFont = True
        Me.txtPage2_05.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage2_05.Properties.AutoHeight = False
        Me.txtPage2_05.Properties.ReadOnly = True
        Me.txtPage2_05.Size = New System.Drawing.Size(88, 25)
        Me.txtPage2_05.TabIndex = 5
        Me.txtPage2_05.Tag = "highest_fuel_item"
        '
        'txtPage2_04
        '
        Me.txtPage2_04.EditValue = "0"
        Me.txtPage2_04.Location = New System.Drawing.Point(665, 160)
        Me.txtPage2_04.MenuManager = Me.BarManager1
        Me.txtPage2_04.Name = "txtPage2_04"
        Me.txtPage2_04.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage2_04.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage2_04.Properties.Appearance.Options.UseFont = True
        Me.txtPage2_04.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage2_04.Properties.AutoHeight = False
        Me.txtPage2_04.Properties.ReadOnly = True
        Me.txtPage2_04.Size = New System.Drawing.Size(88, 25)
        Me.txtPage2_04.TabIndex = 4
        Me.txtPage2_04.Tag = "lowest_fuel_id"
        '
        'txtPage2_03
        '
        Me.txtPage2_03.EditValue = "FILE"
        Me.txtPage2_03.Location = New System.Drawing.Point(665, 127)
        Me.txtPage2_03.MenuManager = Me.BarManager1
        Me.txtPage2_03.Name = "txtPage2_03"
        Me.txtPage2_03.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage2_03.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage2_03.Properties.Appearance.Options.UseFont = True
        Me.txtPage2_03.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage2_03.Properties.AutoHeight = False
        Me.txtPage2_03.Properties.ReadOnly = True
        Me.txtPage2_03.Size = New System.Drawing.Size(88, 25)
        Me.txtPage2_03.TabIndex = 3
        Me.txtPage2_03.Tag = "standard_lp_item"
        '
        'cboPage2_12
        '
        Me.cboPage2_12.EditValue = "N"
        Me.cboPage2_12.Location = New System.Drawing.Point(706, 415)
        Me.cboPage2_12.MenuManager = Me.BarManager1
        Me.cboPage2_12.Name = "cboPage2_12"
        Me.cboPage2_12.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage2_12.Properties.Appearance.Options.UseFont = True
        Me.cboPage2_12.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage2_12.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboPage2_12.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), Serialization9, "", Nothing, Nothing, True)})
        Me.cboPage2_12.Properties.Items.AddRange(New Object() {"Y", "N"})
        Me.cboPage2_12.Properties.ReadOnly = True
        Me.cboPage2_12.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cboPage2_12.Size = New System.Drawing.Size(47, 24)
        Me.cboPage2_12.TabIndex = 12
        Me.cboPage2_12.Tag = "use_status_code"
        '
        'cboPage2_02
        '
        Me.cboPage2_02.EditValue = "Y"
        Me.cboPage2_02.Location = New System.Drawing.Point(706, 90)
        Me.cboPage2_02.MenuManager = Me.BarManager1
        Me.cboPage2_02.Name = "cboPage2_02"
        Me.cboPage2_02.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage2_02.Properties.Appearance.Options.UseFont = True
        Me.cboPage2_02.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage2_02.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboPage2_02.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), Serialization8, "", Nothing, Nothing, True)})
        Me.cboPage2_02.Properties.Items.AddRange(New Object() {"Y", "N"})
        Me.cboPage2_02.Properties.ReadOnly = True
        Me.cboPage2_02.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cboPage2_02.Size = New System.Drawing.Size(47, 24)
        Me.cboPage2_02.TabIndex = 2
        Me.cboPage2_02.Tag = "terms_on_chg_ticket"
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl12.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl12.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl12.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl12.Location = New System.Drawing.Point(19, 410)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl12.TabIndex = 115
        Me.LabelControl12.Text = "13. Use status code for Illinois fuel products"
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl13.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl13.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl13.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl13.Location = New System.Drawing.Point(19, 382)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl13.TabIndex = 114
        Me.LabelControl13.Text = "12. Do you want to automatically receive office files?"
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl14.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl14.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl14.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl14.Location = New System.Drawing.Point(19, 351)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl14.TabIndex = 113
        Me.LabelControl14.Text = "11. Print the sales report as (G)rid or (L)ist"
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl15.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl15.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl15.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl15.Location = New System.Drawing.Point(19, 323)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl15.TabIndex = 112
        Me.LabelControl15.Text = "10.  Print the driver remittance report with the Sales Journal"
        '
        'LabelControl16
        '
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl16.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl16.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl16.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl16.Location = New System.Drawing.Point(19, 289)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl16.TabIndex = 111
        Me.LabelControl16.Text = "9.  Are there special petroleum item IDs?"
    End Sub

End Class
