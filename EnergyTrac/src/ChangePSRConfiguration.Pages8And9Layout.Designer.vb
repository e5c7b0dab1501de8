Partial Class ChangePSRConfiguration
    Inherits _Base

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim Appearance14 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim Appearance15 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim Appearance13 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim Appearance16 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        txtPage7_04.EditValue = ""
        txtPage7_04.Location = New System.Drawing.Point(665, 125)
        txtPage7_04.MenuManager = Me.BarManager1
        txtPage7_04.Name = "txtPage7_04"
        txtPage7_04.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        txtPage7_04.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        txtPage7_04.Properties.Appearance.Options.UseFont = True
        txtPage7_04.Properties.Appearance.Options.UseForeColor = True
        txtPage7_04.Properties.AutoHeight = False
        txtPage7_04.Properties.ReadOnly = True
        txtPage7_04.Size = New System.Drawing.Size(88, 25)
        txtPage7_04.TabIndex = 4
        txtPage7_04.Tag = "coopname_in_ex_used"
        '
        'txtPage7_03
        '
        txtPage7_03.EditValue = "EX"
        txtPage7_03.Location = New System.Drawing.Point(706, 91)
        txtPage7_03.MenuManager = Me.BarManager1
        txtPage7_03.Name = "txtPage7_03"
        txtPage7_03.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        txtPage7_03.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        txtPage7_03.Properties.Appearance.Options.UseFont = True
        txtPage7_03.Properties.Appearance.Options.UseForeColor = True
        txtPage7_03.Properties.AutoHeight = False
        txtPage7_03.Properties.ReadOnly = True
        txtPage7_03.Size = New System.Drawing.Size(47, 25)
        txtPage7_03.TabIndex = 3
        txtPage7_03.Tag = "state_in_ex_only"
        '
        'LabelControl69
        '
        LabelControl69.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        LabelControl69.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        LabelControl69.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        LabelControl69.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        LabelControl69.Location = New System.Drawing.Point(19, 367)
        LabelControl69.Name = "LabelControl69"
        LabelControl69.Size = New System.Drawing.Size(640, 21)
        LabelControl69.TabIndex = 137
        LabelControl69.Text = "11. Set the range of recent customer list (1 – 9 months)"
        '
        'LabelControl70
        '
        LabelControl70.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        LabelControl70.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        LabelControl70.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        LabelControl70.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        LabelControl70.Location = New System.Drawing.Point(19, 333)
        LabelControl70.Name = "LabelControl70"
        LabelControl70.Size = New System.Drawing.Size(640, 21)
        LabelControl70.TabIndex = 136
        LabelControl70.Text = "10. Print the over credit message on an invoice"
        '
        'LabelControl71
        '
        LabelControl71.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        LabelControl71.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        LabelControl71.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        LabelControl71.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        LabelControl71.Location = New System.Drawing.Point(19, 299)
        LabelControl71.Name = "LabelControl71"
        LabelControl71.Size = New System.Drawing.Size(640, 21)
        LabelControl71.TabIndex = 135
        LabelControl71.Text = "9.  Use consignment invoice type"
        '
        'LabelControl72
        '
        LabelControl72.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        LabelControl72.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        LabelControl72.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        LabelControl72.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        LabelControl72.Location = New System.Drawing.Point(19, 265)
        LabelControl72.Name = "LabelControl72"
        LabelControl72.Size = New System.Drawing.Size(681, 21)
        LabelControl72.TabIndex = 134
        LabelControl72.Text = "8.  Use (I)tem number or (G)/L Code when determining the correct fuel (commodity " & _
    "in a DDay tank)"
        '
        'LabelControl73
        '
        LabelControl73.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        LabelControl73.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        LabelControl73.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        LabelControl73.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        LabelControl73.Location = New System.Drawing.Point(19, 231)
        LabelControl73.Name = "LabelControl73"
        LabelControl73.Size = New System.Drawing.Size(640, 21)
        LabelControl73.TabIndex = 133
        LabelControl73.Text = "7.  When viewing Posted Prices, show ALL item prices (A) or only items with Poste" & _
    "d Prices (P) "
        '
        'LabelControl74
        '
        LabelControl74.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        LabelControl74.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        LabelControl74.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        LabelControl74.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        LabelControl74.Location = New System.Drawing.Point(19, 197)
        LabelControl74.Name = "LabelControl74"
        LabelControl74.Size = New System.Drawing.Size(640, 21)
        LabelControl74.TabIndex = 132
        LabelControl74.Text = "6.  Include only customers whose # is (G)reater or only customers whose # is (L)e" & _
    "ss Than"
        '
        'LabelControl75
        '
        LabelControl75.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        LabelControl75.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        LabelControl75.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        LabelControl75.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        LabelControl75.Location = New System.Drawing.Point(19, 163)
        LabelControl75.Name = "LabelControl75"
        LabelControl75.Size = New System.Drawing.Size(640, 21)
        LabelControl75.TabIndex = 131
        LabelControl75.Text = "5.  Customer number to use as break point"
        '
        'LabelControl76
        '
        LabelControl76.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        LabelControl76.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        LabelControl76.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        LabelControl76.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        LabelControl76.Location = New System.Drawing.Point(19, 129)
        LabelControl76.Name = "LabelControl76"
        LabelControl76.Size = New System.Drawing.Size(537, 21)
        LabelControl76.TabIndex = 130
        LabelControl76.Text = "4.  First part of CO-OP name, up to 15 characters.  Leave blank if not filtering"
        '
        'LabelControl77
        '
        LabelControl77.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        LabelControl77.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        LabelControl77.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        LabelControl77.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        LabelControl77.Location = New System.Drawing.Point(19, 95)
        LabelControl77.Name = "LabelControl77"
        LabelControl77.Size = New System.Drawing.Size(640, 21)
        LabelControl77.TabIndex = 129
        LabelControl77.Text = "3.  IN = include only this state’s customers EX = exclude only this state’s cust" & _
    "omers"
        '
        'LabelControl78
        '
        LabelControl78.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        LabelControl78.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        LabelControl78.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        LabelControl78.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        LabelControl78.Location = New System.Drawing.Point(19, 61)
        LabelControl78.Name = "LabelControl78"
        LabelControl78.Size = New System.Drawing.Size(640, 21)
        LabelControl78.TabIndex = 128
        LabelControl78.Text = "2.  State whose customers are to be included / excluded"
        '
        'LabelControl79
        '
        LabelControl79.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        LabelControl79.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        LabelControl79.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        LabelControl79.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        LabelControl79.Location = New System.Drawing.Point(19, 27)
        LabelControl79.Name = "LabelControl79"
        LabelControl79.Size = New System.Drawing.Size(640, 21)
        LabelControl79.TabIndex = 127
        LabelControl79.Text = "1.  First part of CO-OP name, up to 15 characters.  Leave blank if not filtering"
        '
        'tab8
        '
        tab8.Controls.Add(txtPage8_08)
        tab8.Controls.Add(LabelControl94)
        tab8.Controls.Add(cboPage8_01)
        tab8.Controls.Add(LabelControl93)
        tab8.Controls.Add(cboPage8_02)
        tab8.Controls.Add(txtPage8_05)
        tab8.Controls.Add(txtPage8_04)
        tab8.Controls.Add(txtPage8_03)
        tab8.Controls.Add(txtPage8_11)
        tab8.Controls.Add(txtPage8_06)
        tab8.Controls.Add(cboPage8_08)
        tab8.Controls.Add(txtPage8_10)
        tab8.Controls.Add(txtPage8_09)
        tab8.Controls.Add(txtPage8_07)
        tab8.Controls.Add(LabelControl80)
        tab8.Controls.Add(LabelControl81)
        tab8.Controls.Add(LabelControl82)
        tab8.Controls.Add(LabelControl83)
        tab8.Controls.Add(LabelControl84)
        tab8.Controls.Add(LabelControl85)
        tab8.Controls.Add(LabelControl86)
        tab8.Controls.Add(LabelControl87)
        tab8.Controls.Add(LabelControl88)
        tab8.Controls.Add(LabelControl89)
        tab8.Name = "tab8"
        tab8.Size = New System.Drawing.Size(781, 449)
        tab8.Text = "Drive Map"
        '
        'txtPage8_08
        '
        txtPage8_08.Location = New System.Drawing.Point(446, 264)
        txtPage8_08.MenuManager = Me.BarManager1
        txtPage8_08.Name = "txtPage8_08"
        txtPage8_08.Properties.Appearance.BackColor = System.Drawing.Color.White
        txtPage8_08.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        txtPage8_08.Properties.Appearance.Options.UseBackColor = True
        txtPage8_08.Properties.Appearance.Options.UseFont = True
        txtPage8_08.Properties.Appearance.Options.UseForeColor = True
        txtPage8_08.Properties.AutoHeight = False
        txtPage8_08.Properties.ReadOnly = True
        txtPage8_08.Size = New System.Drawing.Size(310, 25)
        txtPage8_08.TabIndex = 8
        txtPage8_08.Tag = "dm_eDocs"
        '
        'LabelControl94
        '
        LabelControl94.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        LabelControl94.Location = New System.Drawing.Point(22, 267)
        LabelControl94.Name = "LabelControl94"
        LabelControl94.Size = New System.Drawing.Size(198, 19)
        LabelControl94.TabIndex = 185
        LabelControl94.Text = "8.  Drive Mapping for eDocs"
        '
        'cboPage8_01
        '
        cboPage8_01.EditValue = "N"
        cboPage8_01.Location = New System.Drawing.Point(709, 21)
        cboPage8_01.MenuManager = Me.BarManager1
        cboPage8_01.Name = "cboPage8_01"
        cboPage8_01.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        cboPage8_01.Properties.Appearance.Options.UseFont = True
        cboPage8_01.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
        cboPage8_01.Properties.AppearanceDropDown.Options.UseFont = True
        cboPage8_01.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), Appearance14, "", Nothing, Nothing, True)})
        cboPage8_01.Properties.Items.AddRange(New Object() {"Y", "N"})
        cboPage8_01.Properties.ReadOnly = True
        cboPage8_01.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        cboPage8_01.Size = New System.Drawing.Size(47, 24)
        cboPage8_01.TabIndex = 1
        cboPage8_01.Tag = "auto_resend_save"
        '
        'LabelControl93
        '
        LabelControl93.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        LabelControl93.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        LabelControl93.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        LabelControl93.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        LabelControl93.Location = New System.Drawing.Point(22, 24)
        LabelControl93.Name = "LabelControl93"
        LabelControl93.Size = New System.Drawing.Size(418, 21)
        LabelControl93.TabIndex = 183
        LabelControl93.Text = "1.  Auto save transmit files on drive map failure"
        '
        'cboPage8_02
        '
        cboPage8_02.EditValue = "N"
        cboPage8_02.Location = New System.Drawing.Point(709, 60)
        cboPage8_02.MenuManager = Me.BarManager1
        cboPage8_02.Name = "cboPage8_02"
        cboPage8_02.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        cboPage8_02.Properties.Appearance.Options.UseFont = True
        cboPage8_02.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
        cboPage8_02.Properties.AppearanceDropDown.Options.UseFont = True
        cboPage8_02.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), Appearance15, "", Nothing, Nothing, True)})
        cboPage8_02.Properties.Items.AddRange(New Object() {"Y", "N"})
        cboPage8_02.Properties.ReadOnly = True
        cboPage8_02.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        cboPage8_02.Size = New System.Drawing.Size(47, 24)
        cboPage8_02.TabIndex = 2
        cboPage8_02.Tag = "use_drive_mapping"
        '
        'txtPage8_05
        '
        txtPage8_05.EditValue = ""
        txtPage8_05.Location = New System.Drawing.Point(446, 162)
        txtPage8_05.MenuManager = Me.BarManager1
        txtPage8_05.Name = "txtPage8_05"
        txtPage8_05.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        txtPage8_05.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        txtPage8_05.Properties.Appearance.Options.UseFont = True
        txtPage8_05.Properties.Appearance.Options.UseForeColor = True
        txtPage8_05.Properties.AutoHeight = False
        txtPage8_05.Properties.ReadOnly = True
        txtPage8_05.Size = New System.Drawing.Size(310, 25)
        txtPage8_05.TabIndex = 5
        txtPage8_05.Tag = "dm_drive_letter"
        '
        'txtPage8_04
        '
        txtPage8_04.EditValue = ""
        txtPage8_04.Location = New System.Drawing.Point(446, 128)
        txtPage8_04.MenuManager = Me.BarManager1
        txtPage8_04.Name = "txtPage8_04"
        txtPage8_04.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        txtPage8_04.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        txtPage8_04.Properties.Appearance.Options.UseFont = True
        txtPage8_04.Properties.Appearance.Options.UseForeColor = True
        txtPage8_04.Properties.AutoHeight = False
        txtPage8_04.Properties.ReadOnly = True
        txtPage8_04.Size = New System.Drawing.Size(310, 25)
        txtPage8_04.TabIndex = 4
        txtPage8_04.Tag = "dm_user_pwd"
        '
        'txtPage8_03
        '
        txtPage8_03.EditValue = ""
        txtPage8_03.Location = New System.Drawing.Point(446, 94)
        txtPage8_03.MenuManager = Me.BarManager1
        txtPage8_03.Name = "txtPage8_03"
        txtPage8_03.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        txtPage8_03.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        txtPage8_03.Properties.Appearance.Options.UseFont = True
        txtPage8_03.Properties.Appearance.Options.UseForeColor = True
        txtPage8_03.Properties.AutoHeight = False
        txtPage8_03.Properties.ReadOnly = True
        txtPage8_03.Size = New System.Drawing.Size(310, 25)
        txtPage8_03.TabIndex = 3
        txtPage8_03.Tag = "dm_user_name"
        '
        'txtPage8_11
        '
        txtPage8_11.EditValue = ""
        txtPage8_11.Location = New System.Drawing.Point(446, 400)
        txtPage8_11.MenuManager = Me.BarManager1
        txtPage8_11.Name = "txtPage8_11"
        txtPage8_11.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        txtPage8_11.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        txtPage8_11.Properties.Appearance.Options.UseFont = True
        txtPage8_11.Properties.Appearance.Options.UseForeColor = True
        txtPage8_11.Properties.AutoHeight = False
        txtPage8_11.Properties.ReadOnly = True
        txtPage8_11.Size = New System.Drawing.Size(310, 25)
        txtPage8_11.TabIndex = 12
        txtPage8_11.Tag = "vpn_user_pwd"
        '
        'txtPage8_06
        '
        txtPage8_06.EditValue = ""
        txtPage8_06.Location = New System.Drawing.Point(446, 196)
        txtPage8_06.MenuManager = Me.BarManager1
        txtPage8_06.Name = "txtPage8_06"
        txtPage8_06.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        txtPage8_06.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        txtPage8_06.Properties.Appearance.Options.UseFont = True
        txtPage8_06.Properties.Appearance.Options.UseForeColor = True
        txtPage8_06.Properties.AutoHeight = False
        txtPage8_06.Properties.ReadOnly = True
        txtPage8_06.Size = New System.Drawing.Size(310, 25)
        txtPage8_06.TabIndex = 6
        txtPage8_06.Tag = "dm_server_ip"
        '
        'cboPage8_08
        '
        cboPage8_08.EditValue = "N"
        cboPage8_08.Location = New System.Drawing.Point(709, 298)
        cboPage8_08.MenuManager = Me.BarManager1
        cboPage8_08.Name = "cboPage8_08"
        cboPage8_08.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        cboPage8_08.Properties.Appearance.Options.UseFont = True
        cboPage8_08.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
        cboPage8_08.Properties.AppearanceDropDown.Options.UseFont = True
        cboPage8_08.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), Appearance13, "", Nothing, Nothing, True)})
        cboPage8_08.Properties.Items.AddRange(New Object() {"Y", "N"})
        cboPage8_08.Properties.ReadOnly = True
        cboPage8_08.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        cboPage8_08.Size = New System.Drawing.Size(47, 24)
        cboPage8_08.TabIndex = 9
        cboPage8_08.Tag = "use_vpn"
        '
        'txtPage8_10
        '
        txtPage8_10.EditValue = ""
        txtPage8_10.Location = New System.Drawing.Point(446, 366)
        txtPage8_10.MenuManager = Me.BarManager1
        txtPage8_10.Name = "txtPage8_10"
        txtPage8_10.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        txtPage8_10.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        txtPage8_10.Properties.Appearance.Options.UseFont = True
        txtPage8_10.Properties.Appearance.Options.UseForeColor = True
        txtPage8_10.Properties.AutoHeight = False
        txtPage8_10.Properties.ReadOnly = True
        txtPage8_10.Size = New System.Drawing.Size(310, 25)
        txtPage8_10.TabIndex = 11
        txtPage8_10.Tag = "vpn_user_name"
        '
        'txtPage8_09
        '
        txtPage8_09.EditValue = ""
        txtPage8_09.Location = New System.Drawing.Point(446, 332)
        txtPage8_09.MenuManager = Me.BarManager1
        txtPage8_09.Name = "txtPage8_09"
        txtPage8_09.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        txtPage8_09.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        txtPage8_09.Properties.Appearance.Options.UseFont = True
        txtPage8_09.Properties.Appearance.Options.UseForeColor = True
        txtPage8_09.Properties.AutoHeight = False
        txtPage8_09.Properties.ReadOnly = True
        txtPage8_09.Size = New System.Drawing.Size(310, 25)
        txtPage8_09.TabIndex = 10
        txtPage8_09.Tag = "vpn_name"
        '
        'txtPage8_07
        '
        txtPage8_07.EditValue = ""
        txtPage8_07.Location = New System.Drawing.Point(446, 230)
        txtPage8_07.MenuManager = Me.BarManager1
        txtPage8_07.Name = "txtPage8_07"
        txtPage8_07.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        txtPage8_07.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        txtPage8_07.Properties.Appearance.Options.UseFont = True
        txtPage8_07.Properties.Appearance.Options.UseForeColor = True
        txtPage8_07.Properties.AutoHeight = False
        txtPage8_07.Properties.ReadOnly = True
        txtPage8_07.Size = New System.Drawing.Size(310, 25)
        txtPage8_07.TabIndex = 7
        txtPage8_07.Tag = "dm_directory"
        '
        'LabelControl80
        '
        LabelControl80.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        LabelControl80.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        LabelControl80.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        LabelControl80.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        LabelControl80.Location = New System.Drawing.Point(22, 403)
        LabelControl80.Name = "LabelControl80"
        LabelControl80.Size = New System.Drawing.Size(418, 21)
        LabelControl80.TabIndex = 182
        LabelControl80.Text = "12. VPN user password"
        '
        'LabelControl81
        '
        LabelControl81.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        LabelControl81.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        LabelControl81.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        LabelControl81.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        LabelControl81.Location = New System.Drawing.Point(22, 369)
        LabelControl81.Name = "LabelControl81"
        LabelControl81.Size = New System.Drawing.Size(418, 21)
        LabelControl81.TabIndex = 181
        LabelControl81.Text = "11. VPN user name"
        '
        'LabelControl82
        '
        LabelControl82.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        LabelControl82.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        LabelControl82.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        LabelControl82.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        LabelControl82.Location = New System.Drawing.Point(22, 335)
        LabelControl82.Name = "LabelControl82"
        LabelControl82.Size = New System.Drawing.Size(418, 21)
        LabelControl82.TabIndex = 180
        LabelControl82.Text = "10.  VPN connection name"
        '
        'LabelControl83
        '
        LabelControl83.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        LabelControl83.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        LabelControl83.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        LabelControl83.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        LabelControl83.Location = New System.Drawing.Point(22, 301)
        LabelControl83.Name = "LabelControl83"
        LabelControl83.Size = New System.Drawing.Size(418, 21)
        LabelControl83.TabIndex = 179
        LabelControl83.Text = "9.  Do you want to use a VPN connection?"
        '
        'LabelControl84
        '
        LabelControl84.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        LabelControl84.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        LabelControl84.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        LabelControl84.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        LabelControl84.Location = New System.Drawing.Point(22, 233)
        LabelControl84.Name = "LabelControl84"
        LabelControl84.Size = New System.Drawing.Size(418, 21)
        LabelControl84.TabIndex = 178
        LabelControl84.Text = "7.  Drive mapping share or directory (drv:\dir or \dir\subdir)"
        '
        'LabelControl85
        '
        LabelControl85.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        LabelControl85.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        LabelControl85.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        LabelControl85.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        LabelControl85.Location = New System.Drawing.Point(22, 199)
        LabelControl85.Name = "LabelControl85"
        LabelControl85.Size = New System.Drawing.Size(418, 21)
        LabelControl85.TabIndex = 177
        LabelControl85.Text = "6.  Server IP or server name (\\server or \\#.#.#.#)"
        '
        'LabelControl86
        '
        LabelControl86.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        LabelControl86.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        LabelControl86.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        LabelControl86.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        LabelControl86.Location = New System.Drawing.Point(22, 165)
        LabelControl86.Name = "LabelControl86"
        LabelControl86.Size = New System.Drawing.Size(418, 21)
        LabelControl86.TabIndex = 176
        LabelControl86.Text = "5.  Drive letter (Single letter and colon, ex. S:)"
        '
        'LabelControl87
        '
        LabelControl87.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        LabelControl87.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        LabelControl87.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        LabelControl87.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        LabelControl87.Location = New System.Drawing.Point(22, 131)
        LabelControl87.Name = "LabelControl87"
        LabelControl87.Size = New System.Drawing.Size(418, 21)
        LabelControl87.TabIndex = 175
        LabelControl87.Text = "4.  User password"
        '
        'LabelControl88
        '
        LabelControl88.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        LabelControl88.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        LabelControl88.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        LabelControl88.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        LabelControl88.Location = New System.Drawing.Point(22, 97)
        LabelControl88.Name = "LabelControl88"
        LabelControl88.Size = New System.Drawing.Size(418, 21)
        LabelControl88.TabIndex = 174
        LabelControl88.Text = "3.  User name"
        '
        'LabelControl89
        '
        LabelControl89.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        LabelControl89.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        LabelControl89.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        LabelControl89.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        LabelControl89.Location = New System.Drawing.Point(22, 63)
        LabelControl89.Name = "LabelControl89"
        LabelControl89.Size = New System.Drawing.Size(418, 21)
        LabelControl89.TabIndex = 173
        LabelControl89.Text = "2.  Do you want to use the built-in driver mapping?"
        '
        'Page9
        '
        Page9.Controls.Add(cboPage5_12)
        Page9.Controls.Add(LabelControl92)
        Page9.Controls.Add(cboPage5_11)
        Page9.Controls.Add(LabelControl50)
        Page9.Controls.Add(txt98)
        Page9.Controls.Add(txt97)
        Page9.Controls.Add(txt96)
        Page9.Controls.Add(txt94)
        Page9.Controls.Add(txt95)
        Page9.Controls.Add(txt92)
        Page9.Controls.Add(txt93)
        Page9.Controls.Add(txt91)
        Page9.Controls.Add(LabelControl96)
        Page9.Controls.Add(LabelControl101)
        Page9.Controls.Add(LabelControl95)
        Page9.Controls.Add(LabelControl99)
        Page9.Controls.Add(LabelControl98)
        Page9.Controls.Add(LabelControl97)
        Page9.Controls.Add(LabelControl103)
        Page9.Controls.Add(LabelControl105)
        Page9.Name = "Page9"
        Page9.Size = New System.Drawing.Size(781, 449)
        Page9.Text = "Page9"
        '
        'cboPage5_12
        '
        cboPage5_12.EditValue = ""
        cboPage5_12.Location = New System.Drawing.Point(460, 19)
        cboPage5_12.MenuManager = Me.BarManager1
        cboPage5_12.Name = "cboPage5_12"
        cboPage5_12.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cboPage5_12.Properties.Appearance.Options.UseFont = True
        cboPage5_12.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cboPage5_12.Properties.AppearanceDropDown.Options.UseFont = True
        cboPage5_12.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), Appearance16, "", Nothing, Nothing, True)})
        cboPage5_12.Properties.ReadOnly = True
        cboPage5_12.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        cboPage5_12.Size = New System.Drawing.Size(310, 25)
        cboPage5_12.TabIndex = 1
        cboPage5_12.Tag = "Printer Name"
        '
        'LabelControl92
        '
        LabelControl92.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelControl92.Location = New System.Drawing.Point(10, 19)
        LabelControl92.Name = "LabelControl92"
        LabelControl92.Size = New System.Drawing.Size(158, 19)
        LabelControl92.TabIndex = 146
        LabelControl92.Text = "1.  Local Printer Name"
        '
        'cboPage5_11
        '
        cboPage5_11.EditValue = "N"
        cboPage5_11.Location = New System.Drawing.Point(723, 53)
        cboPage5_11.MenuManager = Me.BarManager1
        cboPage5_11.Name = "cboPage5_11"
        cboPage5_11.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        cboPage5_11.Properties.Appearance.Options.UseFont = True
        cboPage5_11.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
        cboPage5_11.Properties.AppearanceDropDown.Options.UseFont = True
    End Sub

End Class
