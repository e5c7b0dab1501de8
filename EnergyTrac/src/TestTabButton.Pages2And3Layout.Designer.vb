Partial Public Class TestTabButton
    Inherits _Base

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        LabelControl2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        LabelControl2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        LabelControl2.Location = New System.Drawing.Point(19, 221)
        LabelControl2.Name = "LabelControl2"
        LabelControl2.Size = New System.Drawing.Size(640, 21)
        LabelControl2.TabIndex = 86
        LabelControl2.Text = "7.  Last transfer ticket number used"

        LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        LabelControl6.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        LabelControl6.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        LabelControl6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        LabelControl6.Location = New System.Drawing.Point(19, 187)
        LabelControl6.Name = "LabelControl6"
        LabelControl6.Size = New System.Drawing.Size(640, 21)
        LabelControl6.TabIndex = 85
        LabelControl6.Text = "6.  Last bill of lading ticket number used"

        LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        LabelControl7.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        LabelControl7.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        LabelControl7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        LabelControl7.Location = New System.Drawing.Point(19, 153)
        LabelControl7.Name = "LabelControl7"
        LabelControl7.Size = New System.Drawing.Size(640, 21)
        LabelControl7.TabIndex = 84
        LabelControl7.Text = "5.  Last sales ticket number used"

        LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        LabelControl4.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        LabelControl4.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        LabelControl4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        LabelControl4.Location = New System.Drawing.Point(19, 119)
        LabelControl4.Name = "LabelControl4"
        LabelControl4.Size = New System.Drawing.Size(640, 21)
        LabelControl4.TabIndex = 83
        LabelControl4.Text = "4.  Current billing date for sales tickets"

        LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        LabelControl5.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        LabelControl5.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        LabelControl5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        LabelControl5.Location = New System.Drawing.Point(19, 85)
        LabelControl5.Name = "LabelControl5"
        LabelControl5.Size = New System.Drawing.Size(640, 21)
        LabelControl5.TabIndex = 82
        LabelControl5.Text = "3.  Office A/R System:  SUMMIT, AGRIS, OTHER"

        LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        LabelControl3.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        LabelControl3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        LabelControl3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        LabelControl3.Location = New System.Drawing.Point(19, 51)
        LabelControl3.Name = "LabelControl3"
        LabelControl3.Size = New System.Drawing.Size(640, 21)
        LabelControl3.TabIndex = 81
        LabelControl3.Text = "2.  Do you use degree day/tank routing?"

        lblLabel1.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        lblLabel1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        lblLabel1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        lblLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        lblLabel1.Location = New System.Drawing.Point(19, 17)
        lblLabel1.Name = "lblLabel1"
        lblLabel1.Size = New System.Drawing.Size(640, 21)
        lblLabel1.TabIndex = 80
        lblLabel1.Text = "1.  Default state code for sales tax"

        'pge2
        '
        Me.pge2.Controls.Add(Me.cboPage2_01)
        Me.pge2.Controls.Add(Me.cboPage2_11)
        Me.pge2.Controls.Add(Me.cboPage2_10)
        Me.pge2.Controls.Add(Me.cboPage2_09)
        Me.pge2.Controls.Add(Me.cboPage2_08)
        Me.pge2.Controls.Add(Me.txtPage2_07)
        Me.pge2.Controls.Add(Me.txtPage2_06)
        Me.pge2.Controls.Add(Me.txtPage2_05)
        Me.pge2.Controls.Add(Me.txtPage2_04)
        Me.pge2.Controls.Add(Me.txtPage2_03)
        Me.pge2.Controls.Add(Me.cboPage2_12)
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
        Me.pge2.Controls.Add(Me.LabelControl23)
        Me.pge2.Name = "pge2"
        Me.pge2.Size = New System.Drawing.Size(770, 419)
        Me.pge2.Text = "Page 2"
        '
        'cboPage2_01
        '
        Me.cboPage2_01.EditValue = "Y"
        Me.cboPage2_01.Location = New System.Drawing.Point(706, 14)
        Me.cboPage2_01.MenuManager = Me.BarManager1
        Me.cboPage2_01.Name = "cboPage2_01"
        Me.cboPage2_01.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage2_01.Properties.Appearance.Options.UseFont = True
        Me.cboPage2_01.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage2_01.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboPage2_01.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboPage2_01.Properties.Items.AddRange(New Object() {"Y", "N"})
        Me.cboPage2_01.Size = New System.Drawing.Size(47, 24)
        Me.cboPage2_01.TabIndex = 0
        '
        'cboPage2_11
        '
        Me.cboPage2_11.EditValue = "Y"
        Me.cboPage2_11.Location = New System.Drawing.Point(706, 354)
        Me.cboPage2_11.MenuManager = Me.BarManager1
        Me.cboPage2_11.Name = "cboPage2_11"
        Me.cboPage2_11.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage2_11.Properties.Appearance.Options.UseFont = True
        Me.cboPage2_11.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage2_11.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboPage2_11.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboPage2_11.Properties.Items.AddRange(New Object() {"Y", "N"})
        Me.cboPage2_11.Size = New System.Drawing.Size(47, 24)
        Me.cboPage2_11.TabIndex = 10
        '
        'cboPage2_10
        '
        Me.cboPage2_10.EditValue = "G"
        Me.cboPage2_10.Location = New System.Drawing.Point(706, 320)
        Me.cboPage2_10.MenuManager = Me.BarManager1
        Me.cboPage2_10.Name = "cboPage2_10"
        Me.cboPage2_10.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage2_10.Properties.Appearance.Options.UseFont = True
        Me.cboPage2_10.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage2_10.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboPage2_10.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboPage2_10.Properties.Items.AddRange(New Object() {"G", "L"})
        Me.cboPage2_10.Size = New System.Drawing.Size(47, 24)
        Me.cboPage2_10.TabIndex = 9
        '
        'cboPage2_09
        '
        Me.cboPage2_09.EditValue = "N"
        Me.cboPage2_09.Location = New System.Drawing.Point(706, 286)
        Me.cboPage2_09.MenuManager = Me.BarManager1
        Me.cboPage2_09.Name = "cboPage2_09"
        Me.cboPage2_09.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage2_09.Properties.Appearance.Options.UseFont = True
        Me.cboPage2_09.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage2_09.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboPage2_09.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboPage2_09.Properties.Items.AddRange(New Object() {"Y", "N"})
        Me.cboPage2_09.Size = New System.Drawing.Size(47, 24)
        Me.cboPage2_09.TabIndex = 8
        '
        'cboPage2_08
        '
        Me.cboPage2_08.EditValue = "N"
        Me.cboPage2_08.Location = New System.Drawing.Point(706, 252)
        Me.cboPage2_08.MenuManager = Me.BarManager1
        Me.cboPage2_08.Name = "cboPage2_08"
        Me.cboPage2_08.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage2_08.Properties.Appearance.Options.UseFont = True
        Me.cboPage2_08.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage2_08.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboPage2_08.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboPage2_08.Properties.Items.AddRange(New Object() {"Y", "N"})
        Me.cboPage2_08.Size = New System.Drawing.Size(47, 24)
        Me.cboPage2_08.TabIndex = 7
        '
        'txtPage2_07
        '
        Me.txtPage2_07.EditValue = "000900"
        Me.txtPage2_07.Location = New System.Drawing.Point(665, 218)
        Me.txtPage2_07.MenuManager = Me.BarManager1
        Me.txtPage2_07.Name = "txtPage2_07"
        Me.txtPage2_07.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage2_07.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage2_07.Properties.Appearance.Options.UseFont = True
        Me.txtPage2_07.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage2_07.Properties.AutoHeight = False
        Me.txtPage2_07.Size = New System.Drawing.Size(88, 25)
        Me.txtPage2_07.TabIndex = 6
        '
        'txtPage2_06
        '
        Me.txtPage2_06.EditValue = "000600"
        Me.txtPage2_06.Location = New System.Drawing.Point(665, 184)
        Me.txtPage2_06.MenuManager = Me.BarManager1
        Me.txtPage2_06.Name = "txtPage2_06"
        Me.txtPage2_06.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage2_06.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage2_06.Properties.Appearance.Options.UseFont = True
        Me.txtPage2_06.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage2_06.Properties.AutoHeight = False
        Me.txtPage2_06.Size = New System.Drawing.Size(88, 25)
        Me.txtPage2_06.TabIndex = 5
        '
        'txtPage2_05
        '
        Me.txtPage2_05.EditValue = "013930"
        Me.txtPage2_05.Location = New System.Drawing.Point(665, 150)
        Me.txtPage2_05.MenuManager = Me.BarManager1
        Me.txtPage2_05.Name = "txtPage2_05"
        Me.txtPage2_05.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage2_05.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage2_05.Properties.Appearance.Options.UseFont = True
        Me.txtPage2_05.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage2_05.Properties.AutoHeight = False
        Me.txtPage2_05.Size = New System.Drawing.Size(88, 25)
        Me.txtPage2_05.TabIndex = 4
        '
        'txtPage2_04
        '
        Me.txtPage2_04.EditValue = "000100"
        Me.txtPage2_04.Location = New System.Drawing.Point(665, 115)
        Me.txtPage2_04.MenuManager = Me.BarManager1
        Me.txtPage2_04.Name = "txtPage2_04"
        Me.txtPage2_04.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage2_04.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage2_04.Properties.Appearance.Options.UseFont = True
        Me.txtPage2_04.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage2_04.Properties.AutoHeight = False
        Me.txtPage2_04.Size = New System.Drawing.Size(88, 25)
        Me.txtPage2_04.TabIndex = 3
        '
        'txtPage2_03
        '
        Me.txtPage2_03.EditValue = "005100"
        Me.txtPage2_03.Location = New System.Drawing.Point(665, 81)
        Me.txtPage2_03.MenuManager = Me.BarManager1
        Me.txtPage2_03.Name = "txtPage2_03"
        Me.txtPage2_03.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage2_03.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage2_03.Properties.Appearance.Options.UseFont = True
        Me.txtPage2_03.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage2_03.Properties.AutoHeight = False
        Me.txtPage2_03.Size = New System.Drawing.Size(88, 25)
        Me.txtPage2_03.TabIndex = 2
        '
        'cboPage2_12
        '
        Me.cboPage2_12.EditValue = "N"
        Me.cboPage2_12.Location = New System.Drawing.Point(706, 388)
        Me.cboPage2_12.MenuManager = Me.BarManager1
        Me.cboPage2_12.Name = "cboPage2_12"
        Me.cboPage2_12.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage2_12.Properties.Appearance.Options.UseFont = True
        Me.cboPage2_12.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage2_12.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboPage2_12.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboPage2_12.Properties.Items.AddRange(New Object() {"Y", "N"})
        Me.cboPage2_12.Size = New System.Drawing.Size(47, 24)
        Me.cboPage2_12.TabIndex = 11
        '
        'cboPage2_02
        '
        Me.cboPage2_02.EditValue = "N"
        Me.cboPage2_02.Location = New System.Drawing.Point(706, 48)
        Me.cboPage2_02.MenuManager = Me.BarManager1
        Me.cboPage2_02.Name = "cboPage2_02"
        Me.cboPage2_02.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage2_02.Properties.Appearance.Options.UseFont = True
        Me.cboPage2_02.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage2_02.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboPage2_02.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboPage2_02.Properties.Items.AddRange(New Object() {"Y", "N"})
        Me.cboPage2_02.Size = New System.Drawing.Size(47, 24)
        Me.cboPage2_02.TabIndex = 1
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl12.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl12.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl12.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl12.Location = New System.Drawing.Point(19, 391)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl12.TabIndex = 115
        Me.LabelControl12.Text = "12. Use status code for Illinois fuel products"
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl13.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl13.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl13.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl13.Location = New System.Drawing.Point(19, 357)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl13.TabIndex = 114
        Me.LabelControl13.Text = "11. Do you want to automatically receive office files?"
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl14.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl14.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl14.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl14.Location = New System.Drawing.Point(19, 323)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl14.TabIndex = 113
        Me.LabelControl14.Text = "10. Print the sales report as (G)rid or (L)ist"
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl15.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl15.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl15.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl15.Location = New System.Drawing.Point(19, 289)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl15.TabIndex = 112
        Me.LabelControl15.Text = "9.  Print the driver remittance report with the Sales Journal"
        '
        'LabelControl16
        '
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl16.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl16.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl16.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl16.Location = New System.Drawing.Point(19, 255)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl16.TabIndex = 111
        Me.LabelControl16.Text = "8.  Are there special petroleum item IDs?"
        '
        'LabelControl17
        '
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl17.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl17.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl17.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl17.Location = New System.Drawing.Point(19, 221)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl17.TabIndex = 110
        Me.LabelControl17.Text = "7.  Premium unleaded gasohol item ID (0 if none)"
        '
        'LabelControl18
        '
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl18.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl18.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl18.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl18.Location = New System.Drawing.Point(19, 187)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl18.TabIndex = 109
        Me.LabelControl18.Text = "6.  Unleaded gasohol item ID (0 if none)"
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl19.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl19.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl19.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl19.Location = New System.Drawing.Point(19, 153)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl19.TabIndex = 108
        Me.LabelControl19.Text = "5.  Highest liquid fuel item ID"
        '
        'LabelControl20
        '
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl20.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl20.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl20.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl20.Location = New System.Drawing.Point(19, 119)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl20.TabIndex = 107
        Me.LabelControl20.Text = "4.  Lowest liquid fuel item ID"
        '
        'LabelControl21
        '
        Me.LabelControl21.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl21.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl21.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl21.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl21.Location = New System.Drawing.Point(19, 85)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl21.TabIndex = 106
        Me.LabelControl21.Text = "3.  Standard LP item ID or enter the word FILE if you use multiple LP item IDs"
        '
        'LabelControl22
        '
        Me.LabelControl22.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl22.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl22.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl22.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl22.Location = New System.Drawing.Point(19, 51)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl22.TabIndex = 105
        Me.LabelControl22.Text = "2.  Allow use of Terms 01 on Charge Tickets"
        '
        'LabelControl23
        '
        Me.LabelControl23.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl23.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl23.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl23.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl23.Location = New System.Drawing.Point(19, 17)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl23.TabIndex = 104
        Me.LabelControl23.Text = "1.  Use Invoice Ticket # for Receipt Ticket #"
        '
        'pge3
        '
        Me.pge3.Controls.Add(Me.txtLPItemNumber12)
        Me.pge3.Controls.Add(Me.txtLPItemNumber11)
        Me.pge3.Controls.Add(Me.LabelControl24)
        Me.pge3.Controls.Add(Me.LabelControl25)
        Me.pge3.Controls.Add(Me.txtLPItemNumber10)
        Me.pge3.Controls.Add(Me.txtLPItemNumber9)
        Me.pge3.Controls.Add(Me.txtLPItemNumber8)
        Me.pge3.Controls.Add(Me.LabelControl26)
        Me.pge3.Controls.Add(Me.LabelControl27)
        Me.pge3.Controls.Add(Me.LabelControl28)
        Me.pge3.Controls.Add(Me.txtLPItemNumber7)
        Me.pge3.Controls.Add(Me.LabelControl29)
        Me.pge3.Controls.Add(Me.txtLPItemNumber6)
        Me.pge3.Controls.Add(Me.txtLPItemNumber5)
        Me.pge3.Controls.Add(Me.LabelControl37)
        Me.pge3.Controls.Add(Me.LabelControl38)
        Me.pge3.Controls.Add(Me.txtLPItemNumber4)
        Me.pge3.Controls.Add(Me.txtLPItemNumber3)
        Me.pge3.Controls.Add(Me.txtLPItemNumber2)
        Me.pge3.Controls.Add(Me.LabelControl34)
        Me.pge3.Controls.Add(Me.LabelControl35)
        Me.pge3.Controls.Add(Me.LabelControl36)
        Me.pge3.Controls.Add(Me.txtLPItemNumber1)
        Me.pge3.Controls.Add(Me.LabelControl33)
        Me.pge3.Name = "pge3"
        Me.pge3.Size = New System.Drawing.Size(770, 419)
        Me.pge3.Text = "LP Items"
        '
        'txtLPItemNumber12
        '
        Me.txtLPItemNumber12.EditValue = ""
        Me.txtLPItemNumber12.Location = New System.Drawing.Point(591, 388)
        Me.txtLPItemNumber12.MenuManager = Me.BarManager1
        Me.txtLPItemNumber12.Name = "txtLPItemNumber12"
        Me.txtLPItemNumber12.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtLPItemNumber12.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtLPItemNumber12.Properties.Appearance.Options.UseFont = True
        Me.txtLPItemNumber12.Properties.Appearance.Options.UseForeColor = True
        Me.txtLPItemNumber12.Properties.AutoHeight = False
        Me.txtLPItemNumber12.Size = New System.Drawing.Size(162, 25)
        Me.txtLPItemNumber12.TabIndex = 11
        '
        'txtLPItemNumber11
        '
        Me.txtLPItemNumber11.EditValue = ""
        Me.txtLPItemNumber11.Location = New System.Drawing.Point(591, 354)
        Me.txtLPItemNumber11.MenuManager = Me.BarManager1
        Me.txtLPItemNumber11.Name = "txtLPItemNumber11"
        Me.txtLPItemNumber11.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtLPItemNumber11.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtLPItemNumber11.Properties.Appearance.Options.UseFont = True
        Me.txtLPItemNumber11.Properties.Appearance.Options.UseForeColor = True
        Me.txtLPItemNumber11.Properties.AutoHeight = False
        Me.txtLPItemNumber11.Size = New System.Drawing.Size(162, 25)
        Me.txtLPItemNumber11.TabIndex = 10
        '
        'LabelControl24
        '
        Me.LabelControl24.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl24.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl24.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl24.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl24.Location = New System.Drawing.Point(19, 391)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(566, 21)
        Me.LabelControl24.TabIndex = 159
        Me.LabelControl24.Text = "12.  LP Item Number 12"
        '
        'LabelControl25
        '
        Me.LabelControl25.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl25.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl25.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl25.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl25.Location = New System.Drawing.Point(19, 357)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Size = New System.Drawing.Size(566, 21)
        Me.LabelControl25.TabIndex = 158
        Me.LabelControl25.Text = "11.  LP Item Number 11"
        '
        'txtLPItemNumber10
        '
        Me.txtLPItemNumber10.EditValue = ""
        Me.txtLPItemNumber10.Location = New System.Drawing.Point(591, 320)
        Me.txtLPItemNumber10.MenuManager = Me.BarManager1
        Me.txtLPItemNumber10.Name = "txtLPItemNumber10"
        Me.txtLPItemNumber10.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtLPItemNumber10.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtLPItemNumber10.Properties.Appearance.Options.UseFont = True
        Me.txtLPItemNumber10.Properties.Appearance.Options.UseForeColor = True
        Me.txtLPItemNumber10.Properties.AutoHeight = False
        Me.txtLPItemNumber10.Size = New System.Drawing.Size(162, 25)
        Me.txtLPItemNumber10.TabIndex = 9
        '
        'txtLPItemNumber9
        '
        Me.txtLPItemNumber9.EditValue = ""
        Me.txtLPItemNumber9.Location = New System.Drawing.Point(591, 286)
        Me.txtLPItemNumber9.MenuManager = Me.BarManager1
        Me.txtLPItemNumber9.Name = "txtLPItemNumber9"
        Me.txtLPItemNumber9.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtLPItemNumber9.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtLPItemNumber9.Properties.Appearance.Options.UseFont = True
        Me.txtLPItemNumber9.Properties.Appearance.Options.UseForeColor = True
        Me.txtLPItemNumber9.Properties.AutoHeight = False
        Me.txtLPItemNumber9.Size = New System.Drawing.Size(162, 25)
        Me.txtLPItemNumber9.TabIndex = 8
        '
        'txtLPItemNumber8
        '
        Me.txtLPItemNumber8.EditValue = ""
        Me.txtLPItemNumber8.Location = New System.Drawing.Point(591, 252)
        Me.txtLPItemNumber8.MenuManager = Me.BarManager1
        Me.txtLPItemNumber8.Name = "txtLPItemNumber8"
        Me.txtLPItemNumber8.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtLPItemNumber8.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtLPItemNumber8.Properties.Appearance.Options.UseFont = True
        Me.txtLPItemNumber8.Properties.Appearance.Options.UseForeColor = True
        Me.txtLPItemNumber8.Properties.AutoHeight = False
        Me.txtLPItemNumber8.Size = New System.Drawing.Size(162, 25)
        Me.txtLPItemNumber8.TabIndex = 7
        '
        'LabelControl26
        '
        Me.LabelControl26.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl26.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl26.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl26.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl26.Location = New System.Drawing.Point(19, 323)
        Me.LabelControl26.Name = "LabelControl26"
        Me.LabelControl26.Size = New System.Drawing.Size(566, 21)
        Me.LabelControl26.TabIndex = 154
        Me.LabelControl26.Text = "10.  LP Item Number 10"
        '
        'LabelControl27
        '
        Me.LabelControl27.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl27.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl27.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl27.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl27.Location = New System.Drawing.Point(19, 289)
        Me.LabelControl27.Name = "LabelControl27"
        Me.LabelControl27.Size = New System.Drawing.Size(566, 21)
        Me.LabelControl27.TabIndex = 153
        Me.LabelControl27.Text = "9.  LP Item Number 9"
        '
        'LabelControl28
        '
        Me.LabelControl28.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl28.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl28.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl28.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl28.Location = New System.Drawing.Point(19, 255)
        Me.LabelControl28.Name = "LabelControl28"
        Me.LabelControl28.Size = New System.Drawing.Size(566, 21)
        Me.LabelControl28.TabIndex = 152
        Me.LabelControl28.Text = "8.  LP Item Number 8"
        '
        'txtLPItemNumber7
        '
        Me.txtLPItemNumber7.EditValue = ""
        Me.txtLPItemNumber7.Location = New System.Drawing.Point(591, 218)
        Me.txtLPItemNumber7.MenuManager = Me.BarManager1
        Me.txtLPItemNumber7.Name = "txtLPItemNumber7"
        Me.txtLPItemNumber7.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtLPItemNumber7.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtLPItemNumber7.Properties.Appearance.Options.UseFont = True
        Me.txtLPItemNumber7.Properties.Appearance.Options.UseForeColor = True
        Me.txtLPItemNumber7.Properties.AutoHeight = False
        Me.txtLPItemNumber7.Size = New System.Drawing.Size(162, 25)
        Me.txtLPItemNumber7.TabIndex = 6
        '
        'LabelControl29
        '
        Me.LabelControl29.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
    End Sub

End Class
