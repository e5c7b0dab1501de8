Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraLayout
Imports DevExpress.XtraTab
Imports DevExpress.XtraReports.UI
Imports RenroRia

Partial Public Class ChangeTicketControl
    Inherits _Base

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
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
        '
        'cboPage1_03
        '
        cboPage1_03.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        cboPage1_03.Properties.Appearance.Options.UseFont = True
        cboPage1_03.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
        cboPage1_03.Properties.AppearanceDropDown.Options.UseFont = True
        cboPage1_03.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, "", Nothing, Nothing, True)})
        cboPage1_03.Properties.Items.AddRange(New Object() {"C", "S", "N"})
        cboPage1_03.Properties.ReadOnly = True
        cboPage1_03.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        cboPage1_03.Size = New System.Drawing.Size(47, 24)
        cboPage1_03.TabIndex = 3
        cboPage1_03.Tag = "standard_inv_or_calc_disc"
        '
        'cboPage1_02
        '
        cboPage1_02.EditValue = "Y"
        cboPage1_02.Location = New System.Drawing.Point(706, 48)
        cboPage1_02.MenuManager = Me.BarManager1
        cboPage1_02.Name = "cboPage1_02"
        cboPage1_02.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        cboPage1_02.Properties.Appearance.Options.UseFont = True
        cboPage1_02.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
        cboPage1_02.Properties.AppearanceDropDown.Options.UseFont = True
        cboPage1_02.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject2, "", Nothing, Nothing, True)})
        cboPage1_02.Properties.Items.AddRange(New Object() {"Y", "N"})
        cboPage1_02.Properties.ReadOnly = True
        cboPage1_02.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        cboPage1_02.Size = New System.Drawing.Size(47, 24)
        cboPage1_02.TabIndex = 2
        cboPage1_02.Tag = "disc_detail"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl8.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl8.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl8.Location = New System.Drawing.Point(19, 391)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(649, 21)
        Me.LabelControl8.TabIndex = 67
        Me.LabelControl8.Text = "12. Allow driver to charge to a new customer number"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl9.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl9.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl9.Location = New System.Drawing.Point(19, 357)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(649, 21)
        Me.LabelControl9.TabIndex = 66
        Me.LabelControl9.Text = "11. If Cust. ID=Driver’s Bulk Plant ID, force creation of cash invoice"
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl10.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl10.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl10.Location = New System.Drawing.Point(19, 323)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(649, 21)
        Me.LabelControl10.TabIndex = 65
        Me.LabelControl10.Text = "10. If the Cash Customer is selected, force creation of a cash invoice"
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl11.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl11.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl11.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl11.Location = New System.Drawing.Point(19, 289)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(649, 21)
        Me.LabelControl11.TabIndex = 64
        Me.LabelControl11.Text = "9.  Allow driver to create a charge ticket for a cash-only customer"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl1.Location = New System.Drawing.Point(19, 255)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(649, 21)
        Me.LabelControl1.TabIndex = 63
        Me.LabelControl1.Text = "8.  To determine cash only status use Credit Limit or over 90 balance"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl2.Location = New System.Drawing.Point(19, 221)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(649, 21)
        Me.LabelControl2.TabIndex = 62
        Me.LabelControl2.Text = "7.  Can this driver override sales tax?"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl6.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl6.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl6.Location = New System.Drawing.Point(19, 187)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(649, 21)
        Me.LabelControl6.TabIndex = 61
        Me.LabelControl6.Text = "6.  Are fuel taxes included in the posted fuel price?"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl7.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl7.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl7.Location = New System.Drawing.Point(19, 153)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(649, 21)
        Me.LabelControl7.TabIndex = 60
        Me.LabelControl7.Text = "5.  Is it okay to change product prices on an invoice ticket?"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl4.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl4.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl4.Location = New System.Drawing.Point(19, 119)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(649, 21)
        Me.LabelControl4.TabIndex = 59
        Me.LabelControl4.Text = "4.  Print discount details by (D)efault or (A)sk on each invoice"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl5.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl5.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl5.Location = New System.Drawing.Point(19, 85)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(664, 21)
        Me.LabelControl5.TabIndex = 58
        Me.LabelControl5.Text = "3.  Print standard, calculated, or no terms discount (C=Calculated  S=Standard  N=No Print)"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl3.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl3.Location = New System.Drawing.Point(19, 51)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(649, 21)
        Me.LabelControl3.TabIndex = 57
        Me.LabelControl3.Text = "2.  Print discount detail on an invoice ticket"
        '
        'lblLabel1
        '
        Me.lblLabel1.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.lblLabel1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblLabel1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblLabel1.Location = New System.Drawing.Point(19, 17)
        Me.lblLabel1.Name = "lblLabel1"
        Me.lblLabel1.Size = New System.Drawing.Size(649, 21)
        Me.lblLabel1.TabIndex = 56
        Me.lblLabel1.Text = "1.  Print company name and address on tickets"
        '
        'cboPage1_01
        '
        cboPage1_01.EditValue = "N"
        cboPage1_01.Location = New System.Drawing.Point(706, 14)
        cboPage1_01.MenuManager = Me.BarManager1
        cboPage1_01.Name = "cboPage1_01"
        cboPage1_01.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        cboPage1_01.Properties.Appearance.Options.UseFont = True
        cboPage1_01.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
        cboPage1_01.Properties.AppearanceDropDown.Options.UseFont = True
        cboPage1_01.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject3, "", Nothing, Nothing, True)})
        cboPage1_01.Properties.Items.AddRange(New Object() {"Y", "N", "I"})
        cboPage1_01.Properties.ReadOnly = True
        cboPage1_01.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        cboPage1_01.Size = New System.Drawing.Size(47, 24)
        cboPage1_01.TabIndex = 1
        cboPage1_01.Tag = "prncoopnam"
        '
        'pge2
        '
        Me.pge2.Controls.Add(Me.cboPage2_12)
        Me.pge2.Controls.Add(Me.LabelControl23)
        Me.pge2.Controls.Add(Me.txtPage2_10)
        Me.pge2.Controls.Add(Me.txtPage2_09)
        Me.pge2.Controls.Add(Me.txtPage2_11)
        Me.pge2.Controls.Add(Me.txtPage2_08)
        Me.pge2.Controls.Add(Me.cboPage2_07)
        Me.pge2.Controls.Add(Me.cboPage2_06)
        Me.pge2.Controls.Add(Me.cboPage2_05)
        Me.pge2.Controls.Add(Me.cboPage2_04)
        Me.pge2.Controls.Add(Me.cboPage2_03)
        Me.pge2.Controls.Add(Me.cboPage2_02)
        Me.pge2.Controls.Add(Me.LabelControl12)
        Me.pge2.Controls.Add(Me.LabelControl13)
        Me.pge2.Controls.Add(Me.LabelControl14)
        Me.pge2.Controls.Add(Me.LabelControl15)
        Me.pge2.Controls.Add(Me.LabelControl16)
        Me.pge2.Controls.Add(Me.LabelControl17)
        Me.pge2.Controls.Add(Me.LabelControl18)
        Me.pge2.Controls.Add(Me.LabelControl19)
        Me.pge2.Controls.Add(Me.LabelControl20)
        Me.pge2.Controls.Add(Me.LabelControl21)
        Me.pge2.Controls.Add(Me.LabelControl22)
        Me.pge2.Controls.Add(Me.cboPage2_01)
        Me.pge2.Name = "pge2"
        Me.pge2.Size = New System.Drawing.Size(778, 450)
        Me.pge2.Text = "Page 2"
        '
        'cboPage2_12
        '
        cboPage2_12.EditValue = "N"
        cboPage2_12.Location = New System.Drawing.Point(706, 395)
        cboPage2_12.MenuManager = Me.BarManager1
        cboPage2_12.Name = "cboPage2_12"
        cboPage2_12.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        cboPage2_12.Properties.Appearance.Options.UseFont = True
        cboPage2_12.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
        cboPage2_12.Properties.AppearanceDropDown.Options.UseFont = True
        cboPage2_12.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject4, "", Nothing, Nothing, True)})
        cboPage2_12.Properties.Items.AddRange(New Object() {"Y", "N"})
        cboPage2_12.Properties.ReadOnly = True
        cboPage2_12.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        cboPage2_12.Size = New System.Drawing.Size(47, 24)
        cboPage2_12.TabIndex = 12
        cboPage2_12.Tag = "auto_display_AR"
        '
        'LabelControl23
        '
        Me.LabelControl23.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl23.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl23.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl23.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl23.Location = New System.Drawing.Point(19, 395)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl23.TabIndex = 116
        Me.LabelControl23.Text = "12. Automatically display AR data on invoice?"
        '
        'txtPage2_10
        '
        txtPage2_10.EditValue = "12/31/2100"
        txtPage2_10.Location = New System.Drawing.Point(665, 320)
        txtPage2_10.MenuManager = Me.BarManager1
        txtPage2_10.Name = "txtPage2_10"
        txtPage2_10.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        txtPage2_10.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        txtPage2_10.Properties.Appearance.Options.UseFont = True
        txtPage2_10.Properties.Appearance.Options.UseForeColor = True
        txtPage2_10.Properties.AutoHeight = False
        txtPage2_10.Properties.Mask.EditMask = "d"
        txtPage2_10.Properties.ReadOnly = True
        txtPage2_10.Size = New System.Drawing.Size(88, 25)
        txtPage2_10.TabIndex = 10
        txtPage2_10.Tag = "end_date_for_use"
        '
        'txtPage2_09
        '
        txtPage2_09.EditValue = "01/01/2003"
        txtPage2_09.Location = New System.Drawing.Point(665, 286)
        txtPage2_09.MenuManager = Me.BarManager1
        txtPage2_09.Name = "txtPage2_09"
        txtPage2_09.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        txtPage2_09.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        txtPage2_09.Properties.Appearance.Options.UseFont = True
        txtPage2_09.Properties.Appearance.Options.UseForeColor = True
        txtPage2_09.Properties.AutoHeight = False
        txtPage2_09.Properties.Mask.EditMask = "d"
        txtPage2_09.Properties.ReadOnly = True
        txtPage2_09.Size = New System.Drawing.Size(88, 25)
        txtPage2_09.TabIndex = 9
        txtPage2_09.Tag = "begin_date_for_use"
        '
        'txtPage2_11
        '
        txtPage2_11.EditValue = "00"
        txtPage2_11.Location = New System.Drawing.Point(706, 354)
        txtPage2_11.MenuManager = Me.BarManager1
        txtPage2_11.Name = "txtPage2_11"
        txtPage2_11.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        txtPage2_11.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        txtPage2_11.Properties.Appearance.Options.UseFont = True
        txtPage2_11.Properties.Appearance.Options.UseForeColor = True
        txtPage2_11.Properties.AutoHeight = False
        txtPage2_11.Properties.Mask.EditMask = "f0"
        txtPage2_11.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        txtPage2_11.Properties.ReadOnly = True
        txtPage2_11.Size = New System.Drawing.Size(47, 25)
        txtPage2_11.TabIndex = 11
        txtPage2_11.Tag = "prepaid_terms_code"
        '
        'txtPage2_08
        '
        txtPage2_08.EditValue = "0.00"
        txtPage2_08.Location = New System.Drawing.Point(706, 252)
        txtPage2_08.MenuManager = Me.BarManager1
        txtPage2_08.Name = "txtPage2_08"
        txtPage2_08.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        txtPage2_08.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        txtPage2_08.Properties.Appearance.Options.UseFont = True
        txtPage2_08.Properties.Appearance.Options.UseForeColor = True
        txtPage2_08.Properties.AutoHeight = False
        txtPage2_08.Properties.Mask.EditMask = "n2"
        txtPage2_08.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        txtPage2_08.Properties.ReadOnly = True
        txtPage2_08.Size = New System.Drawing.Size(47, 25)
        txtPage2_08.TabIndex = 8
        txtPage2_08.Tag = "amt_use_prepaid"
        '
        'cboPage2_07
        '
        cboPage2_07.EditValue = "N"
        cboPage2_07.Location = New System.Drawing.Point(706, 218)
        cboPage2_07.MenuManager = Me.BarManager1
        cboPage2_07.Name = "cboPage2_07"
        cboPage2_07.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        cboPage2_07.Properties.Appearance.Options.UseFont = True
        cboPage2_07.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
        cboPage2_07.Properties.AppearanceDropDown.Options.UseFont = True
        cboPage2_07.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject5, "", Nothing, Nothing, True)})
        cboPage2_07.Properties.Items.AddRange(New Object() {"Y", "N"})
        cboPage2_07.Properties.ReadOnly = True
        cboPage2_07.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        cboPage2_07.Size = New System.Drawing.Size(47, 24)
        cboPage2_07.TabIndex = 7
        cboPage2_07.Tag = "enable_prepaid_line_item"
        '
        'cboPage2_06
        '
        cboPage2_06.EditValue = "N"
        cboPage2_06.Location = New System.Drawing.Point(706, 184)
        cboPage2_06.MenuManager = Me.BarManager1
        cboPage2_06.Name = "cboPage2_06"
        cboPage2_06.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        cboPage2_06.Properties.Appearance.Options.UseFont = True
        cboPage2_06.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
        cboPage2_06.Properties.AppearanceDropDown.Options.UseFont = True
        cboPage2_06.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject6, "", Nothing, Nothing, True)})
        cboPage2_06.Properties.Items.AddRange(New Object() {"Y", "N"})
        cboPage2_06.Properties.ReadOnly = True
        cboPage2_06.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        cboPage2_06.Size = New System.Drawing.Size(47, 24)
        cboPage2_06.TabIndex = 6
        cboPage2_06.Tag = "apply_terms_disc_non_fuel"
        '
        'cboPage2_05
        '
        cboPage2_05.EditValue = "N"
        cboPage2_05.Location = New System.Drawing.Point(706, 150)
        cboPage2_05.MenuManager = Me.BarManager1
        cboPage2_05.Name = "cboPage2_05"
        cboPage2_05.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        cboPage2_05.Properties.Appearance.Options.UseFont = True
        cboPage2_05.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
        cboPage2_05.Properties.AppearanceDropDown.Options.UseFont = True
        cboPage2_05.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject7, "", Nothing, Nothing, True)})
        cboPage2_05.Properties.Items.AddRange(New Object() {"Y", "N"})
        cboPage2_05.Properties.ReadOnly = True
        cboPage2_05.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        cboPage2_05.Size = New System.Drawing.Size(47, 24)
        cboPage2_05.TabIndex = 5
        cboPage2_05.Tag = "cshd_flag"
        '
        'cboPage2_04
        '
        cboPage2_04.EditValue = "N"
        cboPage2_04.Location = New System.Drawing.Point(706, 116)
        cboPage2_04.MenuManager = Me.BarManager1
        cboPage2_04.Name = "cboPage2_04"
        cboPage2_04.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        cboPage2_04.Properties.Appearance.Options.UseFont = True
        cboPage2_04.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
        cboPage2_04.Properties.AppearanceDropDown.Options.UseFont = True
        cboPage2_04.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject8, "", Nothing, Nothing, True)})
        cboPage2_04.Properties.Items.AddRange(New Object() {"Y", "N"})
        cboPage2_04.Properties.ReadOnly = True
        cboPage2_04.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        cboPage2_04.Size = New System.Drawing.Size(47, 24)
        cboPage2_04.TabIndex = 4
        cboPage2_04.Tag = "tbd_flag"
        '
        'cboPage2_03
        '
        cboPage2_03.EditValue = "N"
        cboPage2_03.Location = New System.Drawing.Point(706, 82)
        cboPage2_03.MenuManager = Me.BarManager1
        cboPage2_03.Name = "cboPage2_03"
        cboPage2_03.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        cboPage2_03.Properties.Appearance.Options.UseFont = True
        cboPage2_03.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
        cboPage2_03.Properties.AppearanceDropDown.Options.UseFont = True
        cboPage2_03.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject9, "", Nothing, Nothing, True)})
        cboPage2_03.Properties.Items.AddRange(New Object() {"Y", "N", "A"})
        cboPage2_03.Properties.ReadOnly = True
        cboPage2_03.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        cboPage2_03.Size = New System.Drawing.Size(47, 24)
        cboPage2_03.TabIndex = 3
        cboPage2_03.Tag = "print_extended_price"
        '
        'cboPage2_02
        '
        cboPage2_02.EditValue = "N"
        cboPage2_02.Location = New System.Drawing.Point(706, 48)
        cboPage2_02.MenuManager = Me.BarManager1
        cboPage2_02.Name = "cboPage2_02"
        cboPage2_02.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        cboPage2_02.Properties.Appearance.Options.UseFont = True
        cboPage2_02.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
        cboPage2_02.Properties.AppearanceDropDown.Options.UseFont = True
        cboPage2_02.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject10, "", Nothing, Nothing, True)})
        cboPage2_02.Properties.Items.AddRange(New Object() {"Y", "N"})
        cboPage2_02.Properties.ReadOnly = True
        cboPage2_02.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        cboPage2_02.Size = New System.Drawing.Size(47, 24)
        cboPage2_02.TabIndex = 2
        cboPage2_02.Tag = "price_delivery_doc"
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl12.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl12.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl12.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl12.Location = New System.Drawing.Point(19, 357)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl12.TabIndex = 89
        Me.LabelControl12.Text = "11. Terms Code to use for the discount"
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl13.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl13.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl13.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl13.Location = New System.Drawing.Point(19, 323)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl13.TabIndex = 88
        Me.LabelControl13.Text = "10. Date to STOP applying the discount, in the form MM/DD/YYYY"
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl14.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl14.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl14.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl14.Location = New System.Drawing.Point(19, 289)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl14.TabIndex = 87
        Me.LabelControl14.Text = "9.  Date to BEGIN applying the discount, in the form MM/DD/YYYY"
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl15.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl15.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl15.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl15.Location = New System.Drawing.Point(19, 255)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl15.TabIndex = 86
        Me.LabelControl15.Text = "8.  Amount of the discount in $/gallon (e.g. 0.10 = ten cents)"
        '
        'LabelControl16
        '
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl16.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl16.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl16.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl16.Location = New System.Drawing.Point(19, 221)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl16.TabIndex = 85
        Me.LabelControl16.Text = "7.  Apply a prepaid per gallon ‘discount’"
        '
        'LabelControl17
        '
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl17.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl17.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl17.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl17.Location = New System.Drawing.Point(19, 187)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl17.TabIndex = 84
        Me.LabelControl17.Text = "6.  Apply Terms discount calculation to items that are not fuel items"
        '
        'LabelControl18
        '
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl18.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl18.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl18.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl18.Location = New System.Drawing.Point(19, 153)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl18.TabIndex = 83
        Me.LabelControl18.Text = "5.  Compute cash discounts on total invoice amount"
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl19.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl19.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl19.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl19.Location = New System.Drawing.Point(19, 119)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl19.TabIndex = 82
        Me.LabelControl19.Text = "4.  Compute time-based discounts on total invoice amount"
        '
        'LabelControl20
        '
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl20.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl20.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl20.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl20.Location = New System.Drawing.Point(19, 85)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl20.TabIndex = 81
        Me.LabelControl20.Text = "3.  Print unit price and extended price on a Delivery Document"
    End Sub
End Class
