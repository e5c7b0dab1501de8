Partial Class TestTabButton
    Inherits _Base

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'txtPage5_08
        '
        Me.txtPage5_08.Properties.Appearance.Options.UseFont = True
        Me.txtPage5_08.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage5_08.Properties.AutoHeight = False
        Me.txtPage5_08.Size = New System.Drawing.Size(310, 25)
        Me.txtPage5_08.TabIndex = 7
        '
        'txtPage5_01
        '
        Me.txtPage5_01.EditValue = "507"
        Me.txtPage5_01.Location = New System.Drawing.Point(706, 14)
        Me.txtPage5_01.MenuManager = Me.BarManager1
        Me.txtPage5_01.Name = "txtPage5_01"
        Me.txtPage5_01.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage5_01.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage5_01.Properties.Appearance.Options.UseFont = True
        Me.txtPage5_01.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage5_01.Properties.AutoHeight = False
        Me.txtPage5_01.Size = New System.Drawing.Size(47, 25)
        Me.txtPage5_01.TabIndex = 0
        '
        'cboPage5_10
        '
        Me.cboPage5_10.EditValue = "Y"
        Me.cboPage5_10.Location = New System.Drawing.Point(706, 320)
        Me.cboPage5_10.MenuManager = Me.BarManager1
        Me.cboPage5_10.Name = "cboPage5_10"
        Me.cboPage5_10.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage5_10.Properties.Appearance.Options.UseFont = True
        Me.cboPage5_10.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage5_10.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboPage5_10.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboPage5_10.Properties.Items.AddRange(New Object() {"Y", "N"})
        Me.cboPage5_10.Size = New System.Drawing.Size(47, 24)
        Me.cboPage5_10.TabIndex = 9
        '
        'txtPage5_07
        '
        Me.txtPage5_07.EditValue = "100 MAIN ST"
        Me.txtPage5_07.Location = New System.Drawing.Point(443, 218)
        Me.txtPage5_07.MenuManager = Me.BarManager1
        Me.txtPage5_07.Name = "txtPage5_07"
        Me.txtPage5_07.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage5_07.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage5_07.Properties.Appearance.Options.UseFont = True
        Me.txtPage5_07.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage5_07.Properties.AutoHeight = False
        Me.txtPage5_07.Size = New System.Drawing.Size(310, 25)
        Me.txtPage5_07.TabIndex = 6
        '
        'txtPage5_06
        '
        Me.txtPage5_06.EditValue = "RALTEVO LLP"
        Me.txtPage5_06.Location = New System.Drawing.Point(443, 184)
        Me.txtPage5_06.MenuManager = Me.BarManager1
        Me.txtPage5_06.Name = "txtPage5_06"
        Me.txtPage5_06.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage5_06.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage5_06.Properties.Appearance.Options.UseFont = True
        Me.txtPage5_06.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage5_06.Properties.AutoHeight = False
        Me.txtPage5_06.Size = New System.Drawing.Size(310, 25)
        Me.txtPage5_06.TabIndex = 5
        '
        'txtPage5_03
        '
        Me.txtPage5_03.EditValue = "PAT DRIVER"
        Me.txtPage5_03.Location = New System.Drawing.Point(443, 81)
        Me.txtPage5_03.MenuManager = Me.BarManager1
        Me.txtPage5_03.Name = "txtPage5_03"
        Me.txtPage5_03.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage5_03.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage5_03.Properties.Appearance.Options.UseFont = True
        Me.txtPage5_03.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage5_03.Properties.AutoHeight = False
        Me.txtPage5_03.Size = New System.Drawing.Size(310, 25)
        Me.txtPage5_03.TabIndex = 2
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
        Me.cboPage5_02.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboPage5_02.Properties.Items.AddRange(New Object() {"Y", "N"})
        Me.cboPage5_02.Size = New System.Drawing.Size(47, 24)
        Me.cboPage5_02.TabIndex = 1
        '
        'LabelControl48
        '
        Me.LabelControl48.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl48.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl48.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl48.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl48.Location = New System.Drawing.Point(19, 357)
        Me.LabelControl48.Name = "LabelControl48"
        Me.LabelControl48.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl48.TabIndex = 137
        Me.LabelControl48.Text = "11. Set the range of backup interval in days"
        '
        'LabelControl49
        '
        Me.LabelControl49.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl49.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl49.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl49.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl49.Location = New System.Drawing.Point(19, 323)
        Me.LabelControl49.Name = "LabelControl49"
        Me.LabelControl49.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl49.TabIndex = 136
        Me.LabelControl49.Text = "10. Show the LC meter delivery progress"
        '
        'LabelControl50
        '
        Me.LabelControl50.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl50.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl50.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl50.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl50.Location = New System.Drawing.Point(19, 289)
        Me.LabelControl50.Name = "LabelControl50"
        Me.LabelControl50.Size = New System.Drawing.Size(418, 21)
        Me.LabelControl50.TabIndex = 135
        Me.LabelControl50.Text = "9.  Emergency phone number for sales tickets"
        '
        'LabelControl51
        '
        Me.LabelControl51.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl51.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl51.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl51.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl51.Location = New System.Drawing.Point(19, 255)
        Me.LabelControl51.Name = "LabelControl51"
        Me.LabelControl51.Size = New System.Drawing.Size(418, 21)
        Me.LabelControl51.TabIndex = 134
        Me.LabelControl51.Text = "8.  City, State Zip Code"
        '
        'LabelControl52
        '
        Me.LabelControl52.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl52.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl52.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl52.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl52.Location = New System.Drawing.Point(19, 221)
        Me.LabelControl52.Name = "LabelControl52"
        Me.LabelControl52.Size = New System.Drawing.Size(418, 21)
        Me.LabelControl52.TabIndex = 133
        Me.LabelControl52.Text = "7.  Street / P.O. Box"
        '
        'LabelControl53
        '
        Me.LabelControl53.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl53.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl53.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl53.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl53.Location = New System.Drawing.Point(19, 187)
        Me.LabelControl53.Name = "LabelControl53"
        Me.LabelControl53.Size = New System.Drawing.Size(418, 21)
        Me.LabelControl53.TabIndex = 132
        Me.LabelControl53.Text = "6.  Name of Member Cooperative/Company"
        '
        'LabelControl54
        '
        Me.LabelControl54.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl54.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl54.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl54.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl54.Location = New System.Drawing.Point(19, 153)
        Me.LabelControl54.Name = "LabelControl54"
        Me.LabelControl54.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl54.TabIndex = 131
        Me.LabelControl54.Text = "5.  Default bulk plant location ID"
        '
        'LabelControl55
        '
        Me.LabelControl55.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl55.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl55.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl55.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl55.Location = New System.Drawing.Point(19, 119)
        Me.LabelControl55.Name = "LabelControl55"
        Me.LabelControl55.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl55.TabIndex = 130
        Me.LabelControl55.Text = "4.  Does this driver gauge a bulk plant?"
        '
        'LabelControl56
        '
        Me.LabelControl56.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl56.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl56.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl56.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl56.Location = New System.Drawing.Point(19, 85)
        Me.LabelControl56.Name = "LabelControl56"
        Me.LabelControl56.Size = New System.Drawing.Size(418, 21)
        Me.LabelControl56.TabIndex = 129
        Me.LabelControl56.Text = "3.  Driver name"
        '
        'LabelControl57
        '
        Me.LabelControl57.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl57.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl57.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl57.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl57.Location = New System.Drawing.Point(19, 51)
        Me.LabelControl57.Name = "LabelControl57"
        Me.LabelControl57.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl57.TabIndex = 128
        Me.LabelControl57.Text = "2.  Allow multiple driver IDs on the device"
        '
        'LabelControl58
        '
        Me.LabelControl58.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl58.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl58.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl58.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl58.Location = New System.Drawing.Point(19, 17)
        Me.LabelControl58.Name = "LabelControl58"
        Me.LabelControl58.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl58.TabIndex = 127
        Me.LabelControl58.Text = "1.  Driver location number"
        '
        'pge6
        '
        Me.pge6.Controls.Add(Me.cboPage6_03)
        Me.pge6.Controls.Add(Me.txtPage6_10)
        Me.pge6.Controls.Add(Me.txtPage6_05)
        Me.pge6.Controls.Add(Me.cboPage6_04)
        Me.pge6.Controls.Add(Me.txtPage6_09)
        Me.pge6.Controls.Add(Me.txtPage6_08)
        Me.pge6.Controls.Add(Me.txtPage6_02)
        Me.pge6.Controls.Add(Me.txtPage6_07)
        Me.pge6.Controls.Add(Me.txtPage6_06)
        Me.pge6.Controls.Add(Me.cboPage6_01)
        Me.pge6.Controls.Add(Me.LabelControl59)
        Me.pge6.Controls.Add(Me.LabelControl60)
        Me.pge6.Controls.Add(Me.LabelControl61)
        Me.pge6.Controls.Add(Me.LabelControl62)
        Me.pge6.Controls.Add(Me.LabelControl63)
        Me.pge6.Controls.Add(Me.LabelControl64)
        Me.pge6.Controls.Add(Me.LabelControl65)
        Me.pge6.Controls.Add(Me.LabelControl66)
        Me.pge6.Controls.Add(Me.LabelControl67)
        Me.pge6.Controls.Add(Me.LabelControl68)
        Me.pge6.Name = "pge6"
        Me.pge6.Size = New System.Drawing.Size(770, 419)
        Me.pge6.Text = "Page 6"
        '
        'cboPage6_03
        '
        Me.cboPage6_03.EditValue = "D"
        Me.cboPage6_03.Location = New System.Drawing.Point(706, 82)
        Me.cboPage6_03.MenuManager = Me.BarManager1
        Me.cboPage6_03.Name = "cboPage6_03"
        Me.cboPage6_03.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage6_03.Properties.Appearance.Options.UseFont = True
        Me.cboPage6_03.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage6_03.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboPage6_03.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboPage6_03.Properties.Items.AddRange(New Object() {"A", "D"})
        Me.cboPage6_03.Size = New System.Drawing.Size(47, 24)
        Me.cboPage6_03.TabIndex = 2
        '
        'txtPage6_10
        '
        Me.txtPage6_10.EditValue = "C:\ALNOVIK\PSR"
        Me.txtPage6_10.Location = New System.Drawing.Point(443, 320)
        Me.txtPage6_10.MenuManager = Me.BarManager1
        Me.txtPage6_10.Name = "txtPage6_10"
        Me.txtPage6_10.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage6_10.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage6_10.Properties.Appearance.Options.UseFont = True
        Me.txtPage6_10.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage6_10.Properties.AutoHeight = False
        Me.txtPage6_10.Size = New System.Drawing.Size(310, 25)
        Me.txtPage6_10.TabIndex = 9
        '
        'txtPage6_05
        '
        Me.txtPage6_05.EditValue = "[MODEM:3]5550100"
        Me.txtPage6_05.Location = New System.Drawing.Point(443, 150)
        Me.txtPage6_05.MenuManager = Me.BarManager1
        Me.txtPage6_05.Name = "txtPage6_05"
        Me.txtPage6_05.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage6_05.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage6_05.Properties.Appearance.Options.UseFont = True
        Me.txtPage6_05.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage6_05.Properties.AutoHeight = False
        Me.txtPage6_05.Size = New System.Drawing.Size(310, 25)
        Me.txtPage6_05.TabIndex = 4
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
        Me.cboPage6_04.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboPage6_04.Properties.Items.AddRange(New Object() {"Y", "N"})
        Me.cboPage6_04.Size = New System.Drawing.Size(47, 24)
        Me.cboPage6_04.TabIndex = 3
        '
        'txtPage6_09
        '
        Me.txtPage6_09.EditValue = "../../PSR"
        Me.txtPage6_09.Location = New System.Drawing.Point(443, 286)
        Me.txtPage6_09.MenuManager = Me.BarManager1
        Me.txtPage6_09.Name = "txtPage6_09"
        Me.txtPage6_09.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage6_09.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage6_09.Properties.Appearance.Options.UseFont = True
        Me.txtPage6_09.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage6_09.Properties.AutoHeight = False
        Me.txtPage6_09.Size = New System.Drawing.Size(310, 25)
        Me.txtPage6_09.TabIndex = 8
        '
        'txtPage6_08
        '
        Me.txtPage6_08.EditValue = "C:\ALNOVIK\SEND"
        Me.txtPage6_08.Location = New System.Drawing.Point(443, 252)
        Me.txtPage6_08.MenuManager = Me.BarManager1
        Me.txtPage6_08.Name = "txtPage6_08"
        Me.txtPage6_08.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage6_08.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage6_08.Properties.Appearance.Options.UseFont = True
        Me.txtPage6_08.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage6_08.Properties.AutoHeight = False
        Me.txtPage6_08.Size = New System.Drawing.Size(310, 25)
        Me.txtPage6_08.TabIndex = 7
        '
        'txtPage6_02
        '
        Me.txtPage6_02.EditValue = "505"
        Me.txtPage6_02.Location = New System.Drawing.Point(706, 48)
        Me.txtPage6_02.MenuManager = Me.BarManager1
        Me.txtPage6_02.Name = "txtPage6_02"
        Me.txtPage6_02.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage6_02.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage6_02.Properties.Appearance.Options.UseFont = True
        Me.txtPage6_02.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage6_02.Properties.AutoHeight = False
        Me.txtPage6_02.Size = New System.Drawing.Size(47, 25)
        Me.txtPage6_02.TabIndex = 1
        '
        'txtPage6_07
        '
        Me.txtPage6_07.EditValue = "../../UPLOAD/"
        Me.txtPage6_07.Location = New System.Drawing.Point(443, 218)
        Me.txtPage6_07.MenuManager = Me.BarManager1
        Me.txtPage6_07.Name = "txtPage6_07"
        Me.txtPage6_07.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage6_07.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage6_07.Properties.Appearance.Options.UseFont = True
        Me.txtPage6_07.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage6_07.Properties.AutoHeight = False
        Me.txtPage6_07.Size = New System.Drawing.Size(310, 25)
        Me.txtPage6_07.TabIndex = 6
        '
        'txtPage6_06
        '
        Me.txtPage6_06.EditValue = "PASSWORD"
        Me.txtPage6_06.Location = New System.Drawing.Point(443, 184)
        Me.txtPage6_06.MenuManager = Me.BarManager1
        Me.txtPage6_06.Name = "txtPage6_06"
        Me.txtPage6_06.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage6_06.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage6_06.Properties.Appearance.Options.UseFont = True
        Me.txtPage6_06.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage6_06.Properties.AutoHeight = False
        Me.txtPage6_06.Size = New System.Drawing.Size(310, 25)
        Me.txtPage6_06.TabIndex = 5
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
        Me.cboPage6_01.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboPage6_01.Properties.Items.AddRange(New Object() {"Y", "N"})
        Me.cboPage6_01.Size = New System.Drawing.Size(47, 24)
        Me.cboPage6_01.TabIndex = 0
        '
        'LabelControl59
        '
        Me.LabelControl59.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl59.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl59.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl59.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl59.Location = New System.Drawing.Point(19, 323)
        Me.LabelControl59.Name = "LabelControl59"
        Me.LabelControl59.Size = New System.Drawing.Size(418, 21)
        Me.LabelControl59.TabIndex = 161
        Me.LabelControl59.Text = "10. Local receive directory"
        '
        'LabelControl60
        '
        Me.LabelControl60.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl60.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl60.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl60.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl60.Location = New System.Drawing.Point(19, 289)
        Me.LabelControl60.Name = "LabelControl60"
        Me.LabelControl60.Size = New System.Drawing.Size(418, 21)
        Me.LabelControl60.TabIndex = 160
        Me.LabelControl60.Text = "9.  Remote receive directory"
        '
        'LabelControl61
        '
        Me.LabelControl61.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl61.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl61.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl61.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl61.Location = New System.Drawing.Point(19, 255)
        Me.LabelControl61.Name = "LabelControl61"
        Me.LabelControl61.Size = New System.Drawing.Size(418, 21)
        Me.LabelControl61.TabIndex = 159
        Me.LabelControl61.Text = "8.  Local send directory"
        '
        'LabelControl62
        '
        Me.LabelControl62.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl62.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl62.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl62.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl62.Location = New System.Drawing.Point(19, 221)
        Me.LabelControl62.Name = "LabelControl62"
        Me.LabelControl62.Size = New System.Drawing.Size(418, 21)
        Me.LabelControl62.TabIndex = 158
        Me.LabelControl62.Text = "7.  Remote send directory"
        '
        'LabelControl63
        '
        Me.LabelControl63.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl63.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl63.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl63.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl63.Location = New System.Drawing.Point(19, 187)
        Me.LabelControl63.Name = "LabelControl63"
        Me.LabelControl63.Size = New System.Drawing.Size(418, 21)
        Me.LabelControl63.TabIndex = 157
        Me.LabelControl63.Text = "6.  PyroTrans Password"
        '
        'LabelControl64
        '
        Me.LabelControl64.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl64.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl64.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl64.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl64.Location = New System.Drawing.Point(19, 153)
        Me.LabelControl64.Name = "LabelControl64"
        Me.LabelControl64.Size = New System.Drawing.Size(418, 21)
        Me.LabelControl64.TabIndex = 156
        Me.LabelControl64.Text = "5.  PyroTrans Connection String"
        '
        'LabelControl65
        '
        Me.LabelControl65.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl65.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl65.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl65.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl65.Location = New System.Drawing.Point(19, 119)
        Me.LabelControl65.Name = "LabelControl65"
        Me.LabelControl65.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl65.TabIndex = 155
        Me.LabelControl65.Text = "4.  Use Consolidation Conversion to import && export (Y=Both,  N=On Importing dat" & _
            "a only)"
        '
        'LabelControl66
        '
        Me.LabelControl66.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl66.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl66.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl66.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl66.Location = New System.Drawing.Point(19, 85)
        Me.LabelControl66.Name = "LabelControl66"
        Me.LabelControl66.Size = New System.Drawing.Size(418, 21)
        Me.LabelControl66.TabIndex = 154
        Me.LabelControl66.Text = "3.  Consolidate ALL locations or just this Driver"
        '
        'LabelControl67
        '
        Me.LabelControl67.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl67.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl67.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl67.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl67.Location = New System.Drawing.Point(19, 51)
        Me.LabelControl67.Name = "LabelControl67"
        Me.LabelControl67.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl67.TabIndex = 153
        Me.LabelControl67.Text = "2.  Consolidating Department number"
        '
        'LabelControl68
        '
        Me.LabelControl68.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl68.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl68.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl68.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl68.Location = New System.Drawing.Point(19, 17)
        Me.LabelControl68.Name = "LabelControl68"
        Me.LabelControl68.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl68.TabIndex = 152
        Me.LabelControl68.Text = "1.  Consolidate driver’s data in one Department (i.e. all LP drivers in an overal" & _
            "l LP Dept.)"
        '
        'pge7
        '
        Me.pge7.Controls.Add(Me.cboPage7_07)
        Me.pge7.Controls.Add(Me.cboPage7_06)
        Me.pge7.Controls.Add(Me.txtPage7_02)
        Me.pge7.Controls.Add(Me.txtPage7_01)
        Me.pge7.Controls.Add(Me.cboPage7_11)
        Me.pge7.Controls.Add(Me.cboPage7_10)
        Me.pge7.Controls.Add(Me.cboPage7_09)
        Me.pge7.Controls.Add(Me.cboPage7_08)
        Me.pge7.Controls.Add(Me.txtPage7_05)
        Me.pge7.Controls.Add(Me.txtPage7_04)
        Me.pge7.Controls.Add(Me.txtPage7_03)
        Me.pge7.Controls.Add(Me.LabelControl69)
        Me.pge7.Controls.Add(Me.LabelControl70)
        Me.pge7.Controls.Add(Me.LabelControl71)
        Me.pge7.Controls.Add(Me.LabelControl72)
        Me.pge7.Controls.Add(Me.LabelControl73)
        Me.pge7.Controls.Add(Me.LabelControl74)
        Me.pge7.Controls.Add(Me.LabelControl75)
        Me.pge7.Controls.Add(Me.LabelControl76)
        Me.pge7.Controls.Add(Me.LabelControl77)
        Me.pge7.Controls.Add(Me.LabelControl78)
        Me.pge7.Controls.Add(Me.LabelControl79)
        Me.pge7.Name = "pge7"
        Me.pge7.Size = New System.Drawing.Size(770, 419)
        Me.pge7.Text = "Page 7"
        '
        'cboPage7_07
        '
        Me.cboPage7_07.EditValue = "P"
        Me.cboPage7_07.Location = New System.Drawing.Point(706, 218)
        Me.cboPage7_07.MenuManager = Me.BarManager1
        Me.cboPage7_07.Name = "cboPage7_07"
        Me.cboPage7_07.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage7_07.Properties.Appearance.Options.UseFont = True
        Me.cboPage7_07.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage7_07.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboPage7_07.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboPage7_07.Properties.Items.AddRange(New Object() {"A", "P"})
        Me.cboPage7_07.Size = New System.Drawing.Size(47, 24)
        Me.cboPage7_07.TabIndex = 6
        '
        'cboPage7_06
        '
        Me.cboPage7_06.EditValue = "G"
        Me.cboPage7_06.Location = New System.Drawing.Point(706, 184)
        Me.cboPage7_06.MenuManager = Me.BarManager1
        Me.cboPage7_06.Name = "cboPage7_06"
        Me.cboPage7_06.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage7_06.Properties.Appearance.Options.UseFont = True
        Me.cboPage7_06.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage7_06.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboPage7_06.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboPage7_06.Properties.Items.AddRange(New Object() {"G", "L"})
        Me.cboPage7_06.Size = New System.Drawing.Size(47, 24)
        Me.cboPage7_06.TabIndex = 5
        '
        'txtPage7_02
        '
        Me.txtPage7_02.EditValue = "OH"
        Me.txtPage7_02.Location = New System.Drawing.Point(706, 48)
        Me.txtPage7_02.MenuManager = Me.BarManager1
        Me.txtPage7_02.Name = "txtPage7_02"
        Me.txtPage7_02.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage7_02.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage7_02.Properties.Appearance.Options.UseFont = True
        Me.txtPage7_02.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage7_02.Properties.AutoHeight = False
        Me.txtPage7_02.Size = New System.Drawing.Size(47, 25)
        Me.txtPage7_02.TabIndex = 1
        '
        'txtPage7_01
        '
        Me.txtPage7_01.EditValue = ""
        Me.txtPage7_01.Location = New System.Drawing.Point(665, 14)
        Me.txtPage7_01.MenuManager = Me.BarManager1
        Me.txtPage7_01.Name = "txtPage7_01"
        Me.txtPage7_01.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage7_01.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage7_01.Properties.Appearance.Options.UseFont = True
        Me.txtPage7_01.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage7_01.Properties.AutoHeight = False
        Me.txtPage7_01.Size = New System.Drawing.Size(88, 25)
        Me.txtPage7_01.TabIndex = 0
        '
        'cboPage7_11
        '
        Me.cboPage7_11.EditValue = "3"
        Me.cboPage7_11.Location = New System.Drawing.Point(706, 354)
        Me.cboPage7_11.MenuManager = Me.BarManager1
        Me.cboPage7_11.Name = "cboPage7_11"
        Me.cboPage7_11.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage7_11.Properties.Appearance.Options.UseFont = True
        Me.cboPage7_11.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage7_11.Properties.AppearanceDropDown.Options.UseFont = True
    End Sub
End Class
