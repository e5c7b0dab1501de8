Partial Class TestScroll
    Inherits Energy_Trac._Base

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'txtPage8_09
        '
        Me.txtPage8_09.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage8_09.Properties.Appearance.Options.UseFont = True
        Me.txtPage8_09.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage8_09.Properties.AutoHeight = False
        Me.txtPage8_09.Size = New System.Drawing.Size(310, 25)
        Me.txtPage8_09.TabIndex = 286
        '
        'txtPage8_08
        '
        Me.txtPage8_08.EditValue = ""
        Me.txtPage8_08.Location = New System.Drawing.Point(450, 3558)
        Me.txtPage8_08.MenuManager = Me.BarManager1
        Me.txtPage8_08.Name = "txtPage8_08"
        Me.txtPage8_08.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage8_08.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage8_08.Properties.Appearance.Options.UseFont = True
        Me.txtPage8_08.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage8_08.Properties.AutoHeight = False
        Me.txtPage8_08.Size = New System.Drawing.Size(310, 25)
        Me.txtPage8_08.TabIndex = 285
        '
        'txtPage8_06
        '
        Me.txtPage8_06.EditValue = "\\files.example\alnovik\upload\507"
        Me.txtPage8_06.Location = New System.Drawing.Point(450, 3490)
        Me.txtPage8_06.MenuManager = Me.BarManager1
        Me.txtPage8_06.Name = "txtPage8_06"
        Me.txtPage8_06.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage8_06.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage8_06.Properties.Appearance.Options.UseFont = True
        Me.txtPage8_06.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage8_06.Properties.AutoHeight = False
        Me.txtPage8_06.Size = New System.Drawing.Size(310, 25)
        Me.txtPage8_06.TabIndex = 283
        '
        'LabelControl80
        '
        Me.LabelControl80.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl80.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl80.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl80.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl80.Location = New System.Drawing.Point(26, 3629)
        Me.LabelControl80.Name = "LabelControl80"
        Me.LabelControl80.Size = New System.Drawing.Size(418, 21)
        Me.LabelControl80.TabIndex = 297
        Me.LabelControl80.Text = "10. VPN user password"
        '
        'LabelControl81
        '
        Me.LabelControl81.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl81.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl81.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl81.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl81.Location = New System.Drawing.Point(26, 3595)
        Me.LabelControl81.Name = "LabelControl81"
        Me.LabelControl81.Size = New System.Drawing.Size(418, 21)
        Me.LabelControl81.TabIndex = 296
        Me.LabelControl81.Text = "9.  VPN user name"
        '
        'LabelControl82
        '
        Me.LabelControl82.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl82.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl82.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl82.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl82.Location = New System.Drawing.Point(26, 3561)
        Me.LabelControl82.Name = "LabelControl82"
        Me.LabelControl82.Size = New System.Drawing.Size(418, 21)
        Me.LabelControl82.TabIndex = 295
        Me.LabelControl82.Text = "8.  VPN connection name"
        '
        'LabelControl83
        '
        Me.LabelControl83.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl83.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl83.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl83.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl83.Location = New System.Drawing.Point(26, 3527)
        Me.LabelControl83.Name = "LabelControl83"
        Me.LabelControl83.Size = New System.Drawing.Size(418, 21)
        Me.LabelControl83.TabIndex = 294
        Me.LabelControl83.Text = "7.  Do you want to use a VPN connection?"
        '
        'LabelControl84
        '
        Me.LabelControl84.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl84.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl84.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl84.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl84.Location = New System.Drawing.Point(26, 3493)
        Me.LabelControl84.Name = "LabelControl84"
        Me.LabelControl84.Size = New System.Drawing.Size(418, 21)
        Me.LabelControl84.TabIndex = 293
        Me.LabelControl84.Text = "6.  Drive mapping share or directory (drv:\dir or \dir\subdir)"
        '
        'LabelControl85
        '
        Me.LabelControl85.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl85.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl85.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl85.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl85.Location = New System.Drawing.Point(26, 3459)
        Me.LabelControl85.Name = "LabelControl85"
        Me.LabelControl85.Size = New System.Drawing.Size(418, 21)
        Me.LabelControl85.TabIndex = 292
        Me.LabelControl85.Text = "5.  Server IP or server name (\\server or \\#.#.#.#)"
        '
        'LabelControl86
        '
        Me.LabelControl86.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl86.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl86.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl86.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl86.Location = New System.Drawing.Point(26, 3425)
        Me.LabelControl86.Name = "LabelControl86"
        Me.LabelControl86.Size = New System.Drawing.Size(418, 21)
        Me.LabelControl86.TabIndex = 291
        Me.LabelControl86.Text = "4.  Drive letter (Single letter and colon, ex. S:)"
        '
        'LabelControl87
        '
        Me.LabelControl87.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl87.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl87.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl87.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl87.Location = New System.Drawing.Point(26, 3391)
        Me.LabelControl87.Name = "LabelControl87"
        Me.LabelControl87.Size = New System.Drawing.Size(418, 21)
        Me.LabelControl87.TabIndex = 290
        Me.LabelControl87.Text = "3.  User password"
        '
        'LabelControl88
        '
        Me.LabelControl88.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl88.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl88.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl88.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl88.Location = New System.Drawing.Point(26, 3357)
        Me.LabelControl88.Name = "LabelControl88"
        Me.LabelControl88.Size = New System.Drawing.Size(418, 21)
        Me.LabelControl88.TabIndex = 289
        Me.LabelControl88.Text = "2.  User name"
        '
        'LabelControl89
        '
        Me.LabelControl89.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl89.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl89.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl89.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl89.Location = New System.Drawing.Point(26, 3323)
        Me.LabelControl89.Name = "LabelControl89"
        Me.LabelControl89.Size = New System.Drawing.Size(418, 21)
        Me.LabelControl89.TabIndex = 288
        Me.LabelControl89.Text = "1.  Do you want to use the built-in driver mapping?"
        '
        'cboPage7_07
        '
        Me.cboPage7_07.EditValue = "P"
        Me.cboPage7_07.Location = New System.Drawing.Point(713, 3112)
        Me.cboPage7_07.MenuManager = Me.BarManager1
        Me.cboPage7_07.Name = "cboPage7_07"
        Me.cboPage7_07.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage7_07.Properties.Appearance.Options.UseFont = True
        Me.cboPage7_07.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage7_07.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboPage7_07.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboPage7_07.Properties.Items.AddRange(New Object() {"A", "P"})
        Me.cboPage7_07.Size = New System.Drawing.Size(47, 24)
        Me.cboPage7_07.TabIndex = 262
        '
        'cboPage7_06
        '
        Me.cboPage7_06.EditValue = "G"
        Me.cboPage7_06.Location = New System.Drawing.Point(713, 3078)
        Me.cboPage7_06.MenuManager = Me.BarManager1
        Me.cboPage7_06.Name = "cboPage7_06"
        Me.cboPage7_06.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage7_06.Properties.Appearance.Options.UseFont = True
        Me.cboPage7_06.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage7_06.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboPage7_06.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboPage7_06.Properties.Items.AddRange(New Object() {"G", "L"})
        Me.cboPage7_06.Size = New System.Drawing.Size(47, 24)
        Me.cboPage7_06.TabIndex = 261
        '
        'txtPage7_02
        '
        Me.txtPage7_02.EditValue = "OH"
        Me.txtPage7_02.Location = New System.Drawing.Point(713, 2942)
        Me.txtPage7_02.MenuManager = Me.BarManager1
        Me.txtPage7_02.Name = "txtPage7_02"
        Me.txtPage7_02.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage7_02.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage7_02.Properties.Appearance.Options.UseFont = True
        Me.txtPage7_02.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage7_02.Properties.AutoHeight = False
        Me.txtPage7_02.Size = New System.Drawing.Size(47, 25)
        Me.txtPage7_02.TabIndex = 257
        '
        'txtPage7_01
        '
        Me.txtPage7_01.EditValue = ""
        Me.txtPage7_01.Location = New System.Drawing.Point(672, 2908)
        Me.txtPage7_01.MenuManager = Me.BarManager1
        Me.txtPage7_01.Name = "txtPage7_01"
        Me.txtPage7_01.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage7_01.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage7_01.Properties.Appearance.Options.UseFont = True
        Me.txtPage7_01.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage7_01.Properties.AutoHeight = False
        Me.txtPage7_01.Size = New System.Drawing.Size(88, 25)
        Me.txtPage7_01.TabIndex = 256
        '
        'cboPage7_11
        '
        Me.cboPage7_11.EditValue = "3"
        Me.cboPage7_11.Location = New System.Drawing.Point(713, 3248)
        Me.cboPage7_11.MenuManager = Me.BarManager1
        Me.cboPage7_11.Name = "cboPage7_11"
        Me.cboPage7_11.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage7_11.Properties.Appearance.Options.UseFont = True
        Me.cboPage7_11.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage7_11.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboPage7_11.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboPage7_11.Properties.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.cboPage7_11.Size = New System.Drawing.Size(47, 24)
        Me.cboPage7_11.TabIndex = 266
        '
        'cboPage7_10
        '
        Me.cboPage7_10.EditValue = "N"
        Me.cboPage7_10.Location = New System.Drawing.Point(713, 3214)
        Me.cboPage7_10.MenuManager = Me.BarManager1
        Me.cboPage7_10.Name = "cboPage7_10"
        Me.cboPage7_10.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage7_10.Properties.Appearance.Options.UseFont = True
        Me.cboPage7_10.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage7_10.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboPage7_10.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboPage7_10.Properties.Items.AddRange(New Object() {"Y", "N"})
        Me.cboPage7_10.Size = New System.Drawing.Size(47, 24)
        Me.cboPage7_10.TabIndex = 265
        '
        'cboPage7_09
        '
        Me.cboPage7_09.EditValue = "N"
        Me.cboPage7_09.Location = New System.Drawing.Point(713, 3180)
        Me.cboPage7_09.MenuManager = Me.BarManager1
        Me.cboPage7_09.Name = "cboPage7_09"
        Me.cboPage7_09.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage7_09.Properties.Appearance.Options.UseFont = True
        Me.cboPage7_09.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage7_09.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboPage7_09.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboPage7_09.Properties.Items.AddRange(New Object() {"Y", "N"})
        Me.cboPage7_09.Size = New System.Drawing.Size(47, 24)
        Me.cboPage7_09.TabIndex = 264
        '
        'cboPage7_08
        '
        Me.cboPage7_08.EditValue = "I"
        Me.cboPage7_08.Location = New System.Drawing.Point(713, 3146)
        Me.cboPage7_08.MenuManager = Me.BarManager1
        Me.cboPage7_08.Name = "cboPage7_08"
        Me.cboPage7_08.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage7_08.Properties.Appearance.Options.UseFont = True
        Me.cboPage7_08.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage7_08.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboPage7_08.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboPage7_08.Properties.Items.AddRange(New Object() {"I", "G"})
        Me.cboPage7_08.Size = New System.Drawing.Size(47, 24)
        Me.cboPage7_08.TabIndex = 263
        '
        'txtPage7_05
        '
        Me.txtPage7_05.EditValue = ""
        Me.txtPage7_05.Location = New System.Drawing.Point(672, 3044)
        Me.txtPage7_05.MenuManager = Me.BarManager1
        Me.txtPage7_05.Name = "txtPage7_05"
        Me.txtPage7_05.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage7_05.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage7_05.Properties.Appearance.Options.UseFont = True
        Me.txtPage7_05.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage7_05.Properties.AutoHeight = False
        Me.txtPage7_05.Size = New System.Drawing.Size(88, 25)
        Me.txtPage7_05.TabIndex = 260
        '
        'txtPage7_04
        '
        Me.txtPage7_04.EditValue = "ZALDETIA"
        Me.txtPage7_04.Location = New System.Drawing.Point(672, 3009)
        Me.txtPage7_04.MenuManager = Me.BarManager1
        Me.txtPage7_04.Name = "txtPage7_04"
        Me.txtPage7_04.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage7_04.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage7_04.Properties.Appearance.Options.UseFont = True
        Me.txtPage7_04.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage7_04.Properties.AutoHeight = False
        Me.txtPage7_04.Size = New System.Drawing.Size(88, 25)
        Me.txtPage7_04.TabIndex = 259
        '
        'txtPage7_03
        '
        Me.txtPage7_03.EditValue = "EX"
        Me.txtPage7_03.Location = New System.Drawing.Point(713, 2975)
        Me.txtPage7_03.MenuManager = Me.BarManager1
        Me.txtPage7_03.Name = "txtPage7_03"
        Me.txtPage7_03.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage7_03.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage7_03.Properties.Appearance.Options.UseFont = True
        Me.txtPage7_03.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage7_03.Properties.AutoHeight = False
        Me.txtPage7_03.Size = New System.Drawing.Size(47, 25)
        Me.txtPage7_03.TabIndex = 258
        '
        'LabelControl69
        '
        Me.LabelControl69.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl69.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl69.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl69.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl69.Location = New System.Drawing.Point(26, 3251)
        Me.LabelControl69.Name = "LabelControl69"
        Me.LabelControl69.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl69.TabIndex = 277
        Me.LabelControl69.Text = "11. Set the range of recent customer list (1 – 9 months)"
        '
        'LabelControl70
        '
        Me.LabelControl70.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl70.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl70.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl70.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl70.Location = New System.Drawing.Point(26, 3217)
        Me.LabelControl70.Name = "LabelControl70"
        Me.LabelControl70.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl70.TabIndex = 276
        Me.LabelControl70.Text = "10. Print the over credit message on an invoice"
        '
        'LabelControl71
        '
        Me.LabelControl71.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl71.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl71.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl71.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl71.Location = New System.Drawing.Point(26, 3183)
        Me.LabelControl71.Name = "LabelControl71"
        Me.LabelControl71.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl71.TabIndex = 275
        Me.LabelControl71.Text = "9.  Use consignment invoice type"
        '
        'LabelControl72
        '
        Me.LabelControl72.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl72.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl72.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl72.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl72.Location = New System.Drawing.Point(26, 3149)
        Me.LabelControl72.Name = "LabelControl72"
        Me.LabelControl72.Size = New System.Drawing.Size(681, 21)
        Me.LabelControl72.TabIndex = 274
        Me.LabelControl72.Text = "8.  Use (I)tem number or (G)/L Code when determining the correct fuel (commodity " & _
            "in a DDay tank)"
        '
        'LabelControl73
        '
        Me.LabelControl73.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl73.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl73.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl73.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl73.Location = New System.Drawing.Point(26, 3115)
        Me.LabelControl73.Name = "LabelControl73"
        Me.LabelControl73.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl73.TabIndex = 273
        Me.LabelControl73.Text = "7.  When viewing Posted Prices, show ALL item prices (A) or only items with Poste" & _
            "d Prices (P) "
        '
        'LabelControl74
        '
        Me.LabelControl74.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl74.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl74.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl74.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl74.Location = New System.Drawing.Point(26, 3081)
        Me.LabelControl74.Name = "LabelControl74"
        Me.LabelControl74.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl74.TabIndex = 272
        Me.LabelControl74.Text = "6.  Include only customers whose # is (G)reater or only customers whose # is (L)e" & _
            "ss Than"
        '
        'LabelControl75
        '
        Me.LabelControl75.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl75.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl75.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl75.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl75.Location = New System.Drawing.Point(26, 3047)
        Me.LabelControl75.Name = "LabelControl75"
        Me.LabelControl75.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl75.TabIndex = 271
        Me.LabelControl75.Text = "5.  Customer number to use as break point"
        '
        'LabelControl76
        '
        Me.LabelControl76.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl76.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl76.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl76.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl76.Location = New System.Drawing.Point(26, 3013)
        Me.LabelControl76.Name = "LabelControl76"
        Me.LabelControl76.Size = New System.Drawing.Size(537, 21)
        Me.LabelControl76.TabIndex = 270
        Me.LabelControl76.Text = "4.  First part of CO-OP name, up to 15 characters.  Leave blank if not filtering"
        '
        'LabelControl77
        '
        Me.LabelControl77.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl77.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl77.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl77.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl77.Location = New System.Drawing.Point(26, 2979)
        Me.LabelControl77.Name = "LabelControl77"
        Me.LabelControl77.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl77.TabIndex = 269
        Me.LabelControl77.Text = "3.  IN = include only this state’s customers EX = exclude only this state’s custo" & _
            "mers"
        '
        'LabelControl78
        '
        Me.LabelControl78.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl78.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl78.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl78.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl78.Location = New System.Drawing.Point(26, 2945)
        Me.LabelControl78.Name = "LabelControl78"
        Me.LabelControl78.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl78.TabIndex = 268
        Me.LabelControl78.Text = "2.  State whose customers are to be included / excluded"
        '
        'LabelControl79
        '
        Me.LabelControl79.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl79.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl79.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl79.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl79.Location = New System.Drawing.Point(26, 2911)
        Me.LabelControl79.Name = "LabelControl79"
        Me.LabelControl79.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl79.TabIndex = 267
        Me.LabelControl79.Text = "1.  First part of CO-OP name, up to 15 characters.  Leave blank if not filtering"
        '
        'cboPage6_03
        '
        Me.cboPage6_03.EditValue = "D"
        Me.cboPage6_03.Location = New System.Drawing.Point(713, 2598)
        Me.cboPage6_03.MenuManager = Me.BarManager1
        Me.cboPage6_03.Name = "cboPage6_03"
        Me.cboPage6_03.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage6_03.Properties.Appearance.Options.UseFont = True
        Me.cboPage6_03.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage6_03.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboPage6_03.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboPage6_03.Properties.Items.AddRange(New Object() {"A", "D"})
        Me.cboPage6_03.Size = New System.Drawing.Size(47, 24)
        Me.cboPage6_03.TabIndex = 238
        '
        'txtPage6_10
        '
        Me.txtPage6_10.EditValue = "C:\ALNOVIK\PSR"
        Me.txtPage6_10.Location = New System.Drawing.Point(450, 2836)
        Me.txtPage6_10.MenuManager = Me.BarManager1
        Me.txtPage6_10.Name = "txtPage6_10"
        Me.txtPage6_10.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage6_10.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage6_10.Properties.Appearance.Options.UseFont = True
        Me.txtPage6_10.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage6_10.Properties.AutoHeight = False
        Me.txtPage6_10.Size = New System.Drawing.Size(310, 25)
        Me.txtPage6_10.TabIndex = 245
        '
        'txtPage6_05
        '
        Me.txtPage6_05.EditValue = "[MODEM:3]5550123"
        Me.txtPage6_05.Location = New System.Drawing.Point(450, 2666)
        Me.txtPage6_05.MenuManager = Me.BarManager1
        Me.txtPage6_05.Name = "txtPage6_05"
        Me.txtPage6_05.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage6_05.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage6_05.Properties.Appearance.Options.UseFont = True
        Me.txtPage6_05.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage6_05.Properties.AutoHeight = False
        Me.txtPage6_05.Size = New System.Drawing.Size(310, 25)
        Me.txtPage6_05.TabIndex = 240
        '
        'cboPage6_04
        '
        Me.cboPage6_04.EditValue = "Y"
        Me.cboPage6_04.Location = New System.Drawing.Point(713, 2632)
        Me.cboPage6_04.MenuManager = Me.BarManager1
        Me.cboPage6_04.Name = "cboPage6_04"
        Me.cboPage6_04.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage6_04.Properties.Appearance.Options.UseFont = True
        Me.cboPage6_04.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage6_04.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboPage6_04.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboPage6_04.Properties.Items.AddRange(New Object() {"Y", "N"})
        Me.cboPage6_04.Size = New System.Drawing.Size(47, 24)
        Me.cboPage6_04.TabIndex = 239
        '
        'txtPage6_09
        '
        Me.txtPage6_09.EditValue = "../../PSR"
        Me.txtPage6_09.Location = New System.Drawing.Point(450, 2802)
        Me.txtPage6_09.MenuManager = Me.BarManager1
        Me.txtPage6_09.Name = "txtPage6_09"
        Me.txtPage6_09.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage6_09.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage6_09.Properties.Appearance.Options.UseFont = True
        Me.txtPage6_09.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage6_09.Properties.AutoHeight = False
        Me.txtPage6_09.Size = New System.Drawing.Size(310, 25)
        Me.txtPage6_09.TabIndex = 244
        '
        'txtPage6_08
        '
        Me.txtPage6_08.EditValue = "C:\ALNOVIK\SEND"
        Me.txtPage6_08.Location = New System.Drawing.Point(450, 2768)
        Me.txtPage6_08.MenuManager = Me.BarManager1
        Me.txtPage6_08.Name = "txtPage6_08"
        Me.txtPage6_08.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage6_08.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage6_08.Properties.Appearance.Options.UseFont = True
        Me.txtPage6_08.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage6_08.Properties.AutoHeight = False
        Me.txtPage6_08.Size = New System.Drawing.Size(310, 25)
        Me.txtPage6_08.TabIndex = 243
        '
        'txtPage6_02
        '
        Me.txtPage6_02.EditValue = "505"
        Me.txtPage6_02.Location = New System.Drawing.Point(713, 2564)
        Me.txtPage6_02.MenuManager = Me.BarManager1
        Me.txtPage6_02.Name = "txtPage6_02"
        Me.txtPage6_02.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage6_02.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage6_02.Properties.Appearance.Options.UseFont = True
        Me.txtPage6_02.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage6_02.Properties.AutoHeight = False
        Me.txtPage6_02.Size = New System.Drawing.Size(47, 25)
        Me.txtPage6_02.TabIndex = 237
        '
        'txtPage6_07
        '
        Me.txtPage6_07.EditValue = "../../UPLOAD/"
        Me.txtPage6_07.Location = New System.Drawing.Point(450, 2734)
        Me.txtPage6_07.MenuManager = Me.BarManager1
        Me.txtPage6_07.Name = "txtPage6_07"
        Me.txtPage6_07.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage6_07.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage6_07.Properties.Appearance.Options.UseFont = True
        Me.txtPage6_07.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage6_07.Properties.AutoHeight = False
        Me.txtPage6_07.Size = New System.Drawing.Size(310, 25)
        Me.txtPage6_07.TabIndex = 242
        '
        'txtPage6_06
        '
        Me.txtPage6_06.EditValue = "ENERGY24"
        Me.txtPage6_06.Location = New System.Drawing.Point(450, 2700)
        Me.txtPage6_06.MenuManager = Me.BarManager1
        Me.txtPage6_06.Name = "txtPage6_06"
        Me.txtPage6_06.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage6_06.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage6_06.Properties.Appearance.Options.UseFont = True
        Me.txtPage6_06.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage6_06.Properties.AutoHeight = False
        Me.txtPage6_06.Size = New System.Drawing.Size(310, 25)
        Me.txtPage6_06.TabIndex = 241
        '
        'cboPage6_01
        '
        Me.cboPage6_01.EditValue = "Y"
        Me.cboPage6_01.Location = New System.Drawing.Point(713, 2530)
        Me.cboPage6_01.MenuManager = Me.BarManager1
        Me.cboPage6_01.Name = "cboPage6_01"
        Me.cboPage6_01.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage6_01.Properties.Appearance.Options.UseFont = True
        Me.cboPage6_01.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage6_01.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboPage6_01.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboPage6_01.Properties.Items.AddRange(New Object() {"Y", "N"})
        Me.cboPage6_01.Size = New System.Drawing.Size(47, 24)
        Me.cboPage6_01.TabIndex = 236
        '
        'LabelControl59
        '
        Me.LabelControl59.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl59.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl59.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl59.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl59.Location = New System.Drawing.Point(26, 2839)
    End Sub
End Class
