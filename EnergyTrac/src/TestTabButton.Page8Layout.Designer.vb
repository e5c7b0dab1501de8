Partial Class TestTabButton
    Inherits Energy_Trac._Base

    'NOTE: The following procedure is required by the Component Designer
    'It can be modified using the Component Designer.  Do not modify it
    'using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'cboPage7_11
        '
        Me.cboPage7_11.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboPage7_11.Properties.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.cboPage7_11.Size = New System.Drawing.Size(47, 24)
        Me.cboPage7_11.TabIndex = 10
        '
        'cboPage7_10
        '
        Me.cboPage7_10.EditValue = "N"
        Me.cboPage7_10.Location = New System.Drawing.Point(706, 320)
        Me.cboPage7_10.MenuManager = Me.BarManager1
        Me.cboPage7_10.Name = "cboPage7_10"
        Me.cboPage7_10.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage7_10.Properties.Appearance.Options.UseFont = True
        Me.cboPage7_10.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage7_10.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboPage7_10.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboPage7_10.Properties.Items.AddRange(New Object() {"Y", "N"})
        Me.cboPage7_10.Size = New System.Drawing.Size(47, 24)
        Me.cboPage7_10.TabIndex = 9
        '
        'cboPage7_09
        '
        Me.cboPage7_09.EditValue = "N"
        Me.cboPage7_09.Location = New System.Drawing.Point(706, 286)
        Me.cboPage7_09.MenuManager = Me.BarManager1
        Me.cboPage7_09.Name = "cboPage7_09"
        Me.cboPage7_09.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage7_09.Properties.Appearance.Options.UseFont = True
        Me.cboPage7_09.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage7_09.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboPage7_09.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboPage7_09.Properties.Items.AddRange(New Object() {"Y", "N"})
        Me.cboPage7_09.Size = New System.Drawing.Size(47, 24)
        Me.cboPage7_09.TabIndex = 8
        '
        'cboPage7_08
        '
        Me.cboPage7_08.EditValue = "I"
        Me.cboPage7_08.Location = New System.Drawing.Point(706, 252)
        Me.cboPage7_08.MenuManager = Me.BarManager1
        Me.cboPage7_08.Name = "cboPage7_08"
        Me.cboPage7_08.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage7_08.Properties.Appearance.Options.UseFont = True
        Me.cboPage7_08.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage7_08.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboPage7_08.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboPage7_08.Properties.Items.AddRange(New Object() {"I", "G"})
        Me.cboPage7_08.Size = New System.Drawing.Size(47, 24)
        Me.cboPage7_08.TabIndex = 7
        '
        'txtPage7_05
        '
        Me.txtPage7_05.EditValue = ""
        Me.txtPage7_05.Location = New System.Drawing.Point(665, 150)
        Me.txtPage7_05.MenuManager = Me.BarManager1
        Me.txtPage7_05.Name = "txtPage7_05"
        Me.txtPage7_05.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage7_05.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage7_05.Properties.Appearance.Options.UseFont = True
        Me.txtPage7_05.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage7_05.Properties.AutoHeight = False
        Me.txtPage7_05.Size = New System.Drawing.Size(88, 25)
        Me.txtPage7_05.TabIndex = 4
        '
        'txtPage7_04
        '
        Me.txtPage7_04.EditValue = "NORTHVALE"
        Me.txtPage7_04.Location = New System.Drawing.Point(665, 115)
        Me.txtPage7_04.MenuManager = Me.BarManager1
        Me.txtPage7_04.Name = "txtPage7_04"
        Me.txtPage7_04.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage7_04.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage7_04.Properties.Appearance.Options.UseFont = True
        Me.txtPage7_04.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage7_04.Properties.AutoHeight = False
        Me.txtPage7_04.Size = New System.Drawing.Size(88, 25)
        Me.txtPage7_04.TabIndex = 3
        '
        'txtPage7_03
        '
        Me.txtPage7_03.EditValue = "EX"
        Me.txtPage7_03.Location = New System.Drawing.Point(706, 81)
        Me.txtPage7_03.MenuManager = Me.BarManager1
        Me.txtPage7_03.Name = "txtPage7_03"
        Me.txtPage7_03.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage7_03.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage7_03.Properties.Appearance.Options.UseFont = True
        Me.txtPage7_03.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage7_03.Properties.AutoHeight = False
        Me.txtPage7_03.Size = New System.Drawing.Size(47, 25)
        Me.txtPage7_03.TabIndex = 2
        '
        'LabelControl69
        '
        Me.LabelControl69.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl69.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl69.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl69.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl69.Location = New System.Drawing.Point(19, 357)
        Me.LabelControl69.Name = "LabelControl69"
        Me.LabelControl69.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl69.TabIndex = 137
        Me.LabelControl69.Text = "11. Set the range of recent customer list (1 – 9 months)"
        '
        'LabelControl70
        '
        Me.LabelControl70.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl70.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl70.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl70.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl70.Location = New System.Drawing.Point(19, 323)
        Me.LabelControl70.Name = "LabelControl70"
        Me.LabelControl70.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl70.TabIndex = 136
        Me.LabelControl70.Text = "10. Print the over credit message on an invoice"
        '
        'LabelControl71
        '
        Me.LabelControl71.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl71.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl71.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl71.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl71.Location = New System.Drawing.Point(19, 289)
        Me.LabelControl71.Name = "LabelControl71"
        Me.LabelControl71.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl71.TabIndex = 135
        Me.LabelControl71.Text = "9.  Use consignment invoice type"
        '
        'LabelControl72
        '
        Me.LabelControl72.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl72.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl72.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl72.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl72.Location = New System.Drawing.Point(19, 255)
        Me.LabelControl72.Name = "LabelControl72"
        Me.LabelControl72.Size = New System.Drawing.Size(681, 21)
        Me.LabelControl72.TabIndex = 134
        Me.LabelControl72.Text = "8.  Use (I)tem number or (G)/L Code when determining the correct fuel (commodity i" & _
            "n a DDay tank)"
        '
        'LabelControl73
        '
        Me.LabelControl73.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl73.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl73.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl73.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl73.Location = New System.Drawing.Point(19, 221)
        Me.LabelControl73.Name = "LabelControl73"
        Me.LabelControl73.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl73.TabIndex = 133
        Me.LabelControl73.Text = "7.  When viewing Posted Prices, show ALL item prices (A) or only items with Poste" & _
            "d Prices (P) "
        '
        'LabelControl74
        '
        Me.LabelControl74.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl74.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl74.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl74.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl74.Location = New System.Drawing.Point(19, 187)
        Me.LabelControl74.Name = "LabelControl74"
        Me.LabelControl74.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl74.TabIndex = 132
        Me.LabelControl74.Text = "6.  Include only customers whose # is (G)reater or only customers whose # is (L)e" & _
            "ss Than"
        '
        'LabelControl75
        '
        Me.LabelControl75.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl75.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl75.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl75.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl75.Location = New System.Drawing.Point(19, 153)
        Me.LabelControl75.Name = "LabelControl75"
        Me.LabelControl75.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl75.TabIndex = 131
        Me.LabelControl75.Text = "5.  Customer number to use as break point"
        '
        'LabelControl76
        '
        Me.LabelControl76.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl76.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl76.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl76.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl76.Location = New System.Drawing.Point(19, 119)
        Me.LabelControl76.Name = "LabelControl76"
        Me.LabelControl76.Size = New System.Drawing.Size(537, 21)
        Me.LabelControl76.TabIndex = 130
        Me.LabelControl76.Text = "4.  First part of CO-OP name, up to 15 characters.  Leave blank if not filtering"
        '
        'LabelControl77
        '
        Me.LabelControl77.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl77.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl77.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl77.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl77.Location = New System.Drawing.Point(19, 85)
        Me.LabelControl77.Name = "LabelControl77"
        Me.LabelControl77.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl77.TabIndex = 129
        Me.LabelControl77.Text = "3.  IN = include only this state’s customers EX = exclude only this state’s custo" & _
            "mers"
        '
        'LabelControl78
        '
        Me.LabelControl78.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl78.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl78.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl78.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl78.Location = New System.Drawing.Point(19, 51)
        Me.LabelControl78.Name = "LabelControl78"
        Me.LabelControl78.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl78.TabIndex = 128
        Me.LabelControl78.Text = "2.  State whose customers are to be included / excluded"
        '
        'LabelControl79
        '
        Me.LabelControl79.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl79.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl79.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl79.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl79.Location = New System.Drawing.Point(19, 17)
        Me.LabelControl79.Name = "LabelControl79"
        Me.LabelControl79.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl79.TabIndex = 127
        Me.LabelControl79.Text = "1.  First part of CO-OP name, up to 15 characters.  Leave blank if not filtering"
        '
        'pge8
        '
        Me.pge8.Controls.Add(Me.cboPage8_01)
        Me.pge8.Controls.Add(Me.txtPage8_04)
        Me.pge8.Controls.Add(Me.txtPage8_03)
        Me.pge8.Controls.Add(Me.txtPage8_02)
        Me.pge8.Controls.Add(Me.txtPage8_10)
        Me.pge8.Controls.Add(Me.txtPage8_05)
        Me.pge8.Controls.Add(Me.cboPage8_07)
        Me.pge8.Controls.Add(Me.txtPage8_09)
        Me.pge8.Controls.Add(Me.txtPage8_08)
        Me.pge8.Controls.Add(Me.txtPage8_06)
        Me.pge8.Controls.Add(Me.LabelControl80)
        Me.pge8.Controls.Add(Me.LabelControl81)
        Me.pge8.Controls.Add(Me.LabelControl82)
        Me.pge8.Controls.Add(Me.LabelControl83)
        Me.pge8.Controls.Add(Me.LabelControl84)
        Me.pge8.Controls.Add(Me.LabelControl85)
        Me.pge8.Controls.Add(Me.LabelControl86)
        Me.pge8.Controls.Add(Me.LabelControl87)
        Me.pge8.Controls.Add(Me.LabelControl88)
        Me.pge8.Controls.Add(Me.LabelControl89)
        Me.pge8.Name = "pge8"
        Me.pge8.Size = New System.Drawing.Size(770, 419)
        Me.pge8.Text = "Drive Map"
        '
        'cboPage8_01
        '
        Me.cboPage8_01.EditValue = "Y"
        Me.cboPage8_01.Location = New System.Drawing.Point(706, 14)
        Me.cboPage8_01.MenuManager = Me.BarManager1
        Me.cboPage8_01.Name = "cboPage8_01"
        Me.cboPage8_01.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage8_01.Properties.Appearance.Options.UseFont = True
        Me.cboPage8_01.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage8_01.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboPage8_01.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboPage8_01.Properties.Items.AddRange(New Object() {"Y", "N"})
        Me.cboPage8_01.Size = New System.Drawing.Size(47, 24)
        Me.cboPage8_01.TabIndex = 0
        '
        'txtPage8_04
        '
        Me.txtPage8_04.EditValue = "l:"
        Me.txtPage8_04.Location = New System.Drawing.Point(443, 116)
        Me.txtPage8_04.MenuManager = Me.BarManager1
        Me.txtPage8_04.Name = "txtPage8_04"
        Me.txtPage8_04.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage8_04.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage8_04.Properties.Appearance.Options.UseFont = True
        Me.txtPage8_04.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage8_04.Properties.AutoHeight = False
        Me.txtPage8_04.Size = New System.Drawing.Size(310, 25)
        Me.txtPage8_04.TabIndex = 3
        '
        'txtPage8_03
        '
        Me.txtPage8_03.EditValue = "ET2000"
        Me.txtPage8_03.Location = New System.Drawing.Point(443, 82)
        Me.txtPage8_03.MenuManager = Me.BarManager1
        Me.txtPage8_03.Name = "txtPage8_03"
        Me.txtPage8_03.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage8_03.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage8_03.Properties.Appearance.Options.UseFont = True
        Me.txtPage8_03.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage8_03.Properties.AutoHeight = False
        Me.txtPage8_03.Size = New System.Drawing.Size(310, 25)
        Me.txtPage8_03.TabIndex = 2
        '
        'txtPage8_02
        '
        Me.txtPage8_02.EditValue = "energytrac"
        Me.txtPage8_02.Location = New System.Drawing.Point(443, 48)
        Me.txtPage8_02.MenuManager = Me.BarManager1
        Me.txtPage8_02.Name = "txtPage8_02"
        Me.txtPage8_02.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage8_02.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage8_02.Properties.Appearance.Options.UseFont = True
        Me.txtPage8_02.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage8_02.Properties.AutoHeight = False
        Me.txtPage8_02.Size = New System.Drawing.Size(310, 25)
        Me.txtPage8_02.TabIndex = 1
        '
        'txtPage8_10
        '
        Me.txtPage8_10.EditValue = ""
        Me.txtPage8_10.Location = New System.Drawing.Point(443, 320)
        Me.txtPage8_10.MenuManager = Me.BarManager1
        Me.txtPage8_10.Name = "txtPage8_10"
        Me.txtPage8_10.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage8_10.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage8_10.Properties.Appearance.Options.UseFont = True
        Me.txtPage8_10.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage8_10.Properties.AutoHeight = False
        Me.txtPage8_10.Size = New System.Drawing.Size(310, 25)
        Me.txtPage8_10.TabIndex = 9
        '
        'txtPage8_05
        '
        Me.txtPage8_05.EditValue = "\\10.0.5.10"
        Me.txtPage8_05.Location = New System.Drawing.Point(443, 150)
        Me.txtPage8_05.MenuManager = Me.BarManager1
        Me.txtPage8_05.Name = "txtPage8_05"
        Me.txtPage8_05.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage8_05.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage8_05.Properties.Appearance.Options.UseFont = True
        Me.txtPage8_05.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage8_05.Properties.AutoHeight = False
        Me.txtPage8_05.Size = New System.Drawing.Size(310, 25)
        Me.txtPage8_05.TabIndex = 4
        '
        'cboPage8_07
        '
        Me.cboPage8_07.EditValue = "N"
        Me.cboPage8_07.Location = New System.Drawing.Point(706, 218)
        Me.cboPage8_07.MenuManager = Me.BarManager1
        Me.cboPage8_07.Name = "cboPage8_07"
        Me.cboPage8_07.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage8_07.Properties.Appearance.Options.UseFont = True
        Me.cboPage8_07.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage8_07.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboPage8_07.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboPage8_07.Properties.Items.AddRange(New Object() {"Y", "N"})
        Me.cboPage8_07.Size = New System.Drawing.Size(47, 24)
        Me.cboPage8_07.TabIndex = 6
        '
        'txtPage8_09
        '
        Me.txtPage8_09.EditValue = ""
        Me.txtPage8_09.Location = New System.Drawing.Point(443, 286)
        Me.txtPage8_09.MenuManager = Me.BarManager1
        Me.txtPage8_09.Name = "txtPage8_09"
        Me.txtPage8_09.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage8_09.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage8_09.Properties.Appearance.Options.UseFont = True
        Me.txtPage8_09.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage8_09.Properties.AutoHeight = False
        Me.txtPage8_09.Size = New System.Drawing.Size(310, 25)
        Me.txtPage8_09.TabIndex = 8
        '
        'txtPage8_08
        '
        Me.txtPage8_08.EditValue = ""
        Me.txtPage8_08.Location = New System.Drawing.Point(443, 252)
        Me.txtPage8_08.MenuManager = Me.BarManager1
        Me.txtPage8_08.Name = "txtPage8_08"
        Me.txtPage8_08.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage8_08.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage8_08.Properties.Appearance.Options.UseFont = True
        Me.txtPage8_08.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage8_08.Properties.AutoHeight = False
        Me.txtPage8_08.Size = New System.Drawing.Size(310, 25)
        Me.txtPage8_08.TabIndex = 7
        '
        'txtPage8_06
        '
        Me.txtPage8_06.EditValue = "\\pcfiles\alnovik\upload\507"
        Me.txtPage8_06.Location = New System.Drawing.Point(443, 184)
        Me.txtPage8_06.MenuManager = Me.BarManager1
        Me.txtPage8_06.Name = "txtPage8_06"
        Me.txtPage8_06.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage8_06.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage8_06.Properties.Appearance.Options.UseFont = True
        Me.txtPage8_06.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage8_06.Properties.AutoHeight = False
        Me.txtPage8_06.Size = New System.Drawing.Size(310, 25)
        Me.txtPage8_06.TabIndex = 5
        '
        'LabelControl80
        '
        Me.LabelControl80.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl80.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl80.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl80.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl80.Location = New System.Drawing.Point(19, 323)
        Me.LabelControl80.Name = "LabelControl80"
        Me.LabelControl80.Size = New System.Drawing.Size(418, 21)
        Me.LabelControl80.TabIndex = 182
        Me.LabelControl80.Text = "10. VPN user password"
        '
        'LabelControl81
        '
        Me.LabelControl81.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl81.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl81.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl81.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl81.Location = New System.Drawing.Point(19, 289)
        Me.LabelControl81.Name = "LabelControl81"
        Me.LabelControl81.Size = New System.Drawing.Size(418, 21)
        Me.LabelControl81.TabIndex = 181
        Me.LabelControl81.Text = "9.  VPN user name"
        '
        'LabelControl82
        '
        Me.LabelControl82.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl82.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl82.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl82.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl82.Location = New System.Drawing.Point(19, 255)
        Me.LabelControl82.Name = "LabelControl82"
        Me.LabelControl82.Size = New System.Drawing.Size(418, 21)
        Me.LabelControl82.TabIndex = 180
        Me.LabelControl82.Text = "8.  VPN connection name"
        '
        'LabelControl83
        '
        Me.LabelControl83.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl83.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl83.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl83.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl83.Location = New System.Drawing.Point(19, 221)
        Me.LabelControl83.Name = "LabelControl83"
        Me.LabelControl83.Size = New System.Drawing.Size(418, 21)
        Me.LabelControl83.TabIndex = 179
        Me.LabelControl83.Text = "7.  Do you want to use a VPN connection?"
        '
        'LabelControl84
        '
        Me.LabelControl84.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl84.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl84.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl84.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl84.Location = New System.Drawing.Point(19, 187)
        Me.LabelControl84.Name = "LabelControl84"
        Me.LabelControl84.Size = New System.Drawing.Size(418, 21)
        Me.LabelControl84.TabIndex = 178
        Me.LabelControl84.Text = "6.  Drive mapping share or directory (drv:\dir or \dir\subdir)"
        '
        'LabelControl85
        '
        Me.LabelControl85.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl85.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl85.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl85.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
    End Sub

End Class
