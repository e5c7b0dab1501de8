Partial Class TestScroll
    Inherits Energy_Trac._Base

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.LabelControl59.Name = "LabelControl59"
        Me.LabelControl59.Size = New System.Drawing.Size(418, 21)
        Me.LabelControl59.TabIndex = 255
        Me.LabelControl59.Text = "10. Local receive directory"
        '
        'LabelControl60
        '
        Me.LabelControl60.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl60.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl60.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl60.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl60.Location = New System.Drawing.Point(26, 2805)
        Me.LabelControl60.Name = "LabelControl60"
        Me.LabelControl60.Size = New System.Drawing.Size(418, 21)
        Me.LabelControl60.TabIndex = 254
        Me.LabelControl60.Text = "9.  Remote receive directory"
        '
        'LabelControl61
        '
        Me.LabelControl61.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl61.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl61.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl61.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl61.Location = New System.Drawing.Point(26, 2771)
        Me.LabelControl61.Name = "LabelControl61"
        Me.LabelControl61.Size = New System.Drawing.Size(418, 21)
        Me.LabelControl61.TabIndex = 253
        Me.LabelControl61.Text = "8.  Local send directory"
        '
        'LabelControl62
        '
        Me.LabelControl62.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl62.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl62.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl62.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl62.Location = New System.Drawing.Point(26, 2737)
        Me.LabelControl62.Name = "LabelControl62"
        Me.LabelControl62.Size = New System.Drawing.Size(418, 21)
        Me.LabelControl62.TabIndex = 252
        Me.LabelControl62.Text = "7.  Remote send directory"
        '
        'LabelControl63
        '
        Me.LabelControl63.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl63.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl63.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl63.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl63.Location = New System.Drawing.Point(26, 2703)
        Me.LabelControl63.Name = "LabelControl63"
        Me.LabelControl63.Size = New System.Drawing.Size(418, 21)
        Me.LabelControl63.TabIndex = 251
        Me.LabelControl63.Text = "6.  PyroTrans Password"
        '
        'LabelControl64
        '
        Me.LabelControl64.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl64.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl64.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl64.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl64.Location = New System.Drawing.Point(26, 2669)
        Me.LabelControl64.Name = "LabelControl64"
        Me.LabelControl64.Size = New System.Drawing.Size(418, 21)
        Me.LabelControl64.TabIndex = 250
        Me.LabelControl64.Text = "5.  PyroTrans Connection String"
        '
        'LabelControl65
        '
        Me.LabelControl65.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl65.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl65.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl65.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl65.Location = New System.Drawing.Point(26, 2635)
        Me.LabelControl65.Name = "LabelControl65"
        Me.LabelControl65.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl65.TabIndex = 249
        Me.LabelControl65.Text = "4.  Use Consolidation Conversion to import && export (Y=Both,  N=On Importing data" & _
            " only)"
        '
        'LabelControl66
        '
        Me.LabelControl66.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl66.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl66.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl66.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl66.Location = New System.Drawing.Point(26, 2601)
        Me.LabelControl66.Name = "LabelControl66"
        Me.LabelControl66.Size = New System.Drawing.Size(418, 21)
        Me.LabelControl66.TabIndex = 248
        Me.LabelControl66.Text = "3.  Consolidate ALL locations or just this Driver"
        '
        'LabelControl67
        '
        Me.LabelControl67.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl67.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl67.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl67.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl67.Location = New System.Drawing.Point(26, 2567)
        Me.LabelControl67.Name = "LabelControl67"
        Me.LabelControl67.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl67.TabIndex = 247
        Me.LabelControl67.Text = "2.  Consolidating Department number"
        '
        'LabelControl68
        '
        Me.LabelControl68.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl68.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl68.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl68.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl68.Location = New System.Drawing.Point(26, 2533)
        Me.LabelControl68.Name = "LabelControl68"
        Me.LabelControl68.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl68.TabIndex = 246
        Me.LabelControl68.Text = "1.  Consolidate driver’s data in one Department (i.e. all LP drivers in an overall" & _
            " LP Dept.)"
        '
        'txtPage5_05
        '
        Me.txtPage5_05.EditValue = "505"
        Me.txtPage5_05.Location = New System.Drawing.Point(713, 2255)
        Me.txtPage5_05.MenuManager = Me.BarManager1
        Me.txtPage5_05.Name = "txtPage5_05"
        Me.txtPage5_05.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage5_05.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage5_05.Properties.Appearance.Options.UseFont = True
        Me.txtPage5_05.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage5_05.Properties.AutoHeight = False
        Me.txtPage5_05.Size = New System.Drawing.Size(47, 25)
        Me.txtPage5_05.TabIndex = 218
        '
        'txtPage5_11
        '
        Me.txtPage5_11.EditValue = "1"
        Me.txtPage5_11.Location = New System.Drawing.Point(713, 2459)
        Me.txtPage5_11.MenuManager = Me.BarManager1
        Me.txtPage5_11.Name = "txtPage5_11"
        Me.txtPage5_11.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage5_11.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage5_11.Properties.Appearance.Options.UseFont = True
        Me.txtPage5_11.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage5_11.Properties.AutoHeight = False
        Me.txtPage5_11.Size = New System.Drawing.Size(47, 25)
        Me.txtPage5_11.TabIndex = 224
        '
        'cboPage5_04
        '
        Me.cboPage5_04.EditValue = "N"
        Me.cboPage5_04.Location = New System.Drawing.Point(713, 2221)
        Me.cboPage5_04.MenuManager = Me.BarManager1
        Me.cboPage5_04.Name = "cboPage5_04"
        Me.cboPage5_04.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage5_04.Properties.Appearance.Options.UseFont = True
        Me.cboPage5_04.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage5_04.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboPage5_04.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboPage5_04.Properties.Items.AddRange(New Object() {"Y", "N"})
        Me.cboPage5_04.Size = New System.Drawing.Size(47, 24)
        Me.cboPage5_04.TabIndex = 217
        '
        'txtPage5_09
        '
        Me.txtPage5_09.EditValue = "(800) 424-9300"
        Me.txtPage5_09.Location = New System.Drawing.Point(450, 2391)
        Me.txtPage5_09.MenuManager = Me.BarManager1
        Me.txtPage5_09.Name = "txtPage5_09"
        Me.txtPage5_09.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage5_09.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage5_09.Properties.Appearance.Options.UseFont = True
        Me.txtPage5_09.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage5_09.Properties.AutoHeight = False
        Me.txtPage5_09.Size = New System.Drawing.Size(310, 25)
        Me.txtPage5_09.TabIndex = 222
        '
        'txtPage5_08
        '
        Me.txtPage5_08.EditValue = "ANYTOWN, IN  00000"
        Me.txtPage5_08.Location = New System.Drawing.Point(450, 2357)
        Me.txtPage5_08.MenuManager = Me.BarManager1
        Me.txtPage5_08.Name = "txtPage5_08"
        Me.txtPage5_08.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage5_08.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage5_08.Properties.Appearance.Options.UseFont = True
        Me.txtPage5_08.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage5_08.Properties.AutoHeight = False
        Me.txtPage5_08.Size = New System.Drawing.Size(310, 25)
        Me.txtPage5_08.TabIndex = 221
        '
        'txtPage5_01
        '
        Me.txtPage5_01.EditValue = "507"
        Me.txtPage5_01.Location = New System.Drawing.Point(713, 2119)
        Me.txtPage5_01.MenuManager = Me.BarManager1
        Me.txtPage5_01.Name = "txtPage5_01"
        Me.txtPage5_01.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage5_01.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage5_01.Properties.Appearance.Options.UseFont = True
        Me.txtPage5_01.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage5_01.Properties.AutoHeight = False
        Me.txtPage5_01.Size = New System.Drawing.Size(47, 25)
        Me.txtPage5_01.TabIndex = 214
        '
        'cboPage5_10
        '
        Me.cboPage5_10.EditValue = "Y"
        Me.cboPage5_10.Location = New System.Drawing.Point(713, 2425)
        Me.cboPage5_10.MenuManager = Me.BarManager1
        Me.cboPage5_10.Name = "cboPage5_10"
        Me.cboPage5_10.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage5_10.Properties.Appearance.Options.UseFont = True
        Me.cboPage5_10.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage5_10.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboPage5_10.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboPage5_10.Properties.Items.AddRange(New Object() {"Y", "N"})
        Me.cboPage5_10.Size = New System.Drawing.Size(47, 24)
        Me.cboPage5_10.TabIndex = 223
        '
        'txtPage5_07
        '
        Me.txtPage5_07.EditValue = "100 MAIN ST"
        Me.txtPage5_07.Location = New System.Drawing.Point(450, 2323)
        Me.txtPage5_07.MenuManager = Me.BarManager1
        Me.txtPage5_07.Name = "txtPage5_07"
        Me.txtPage5_07.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage5_07.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage5_07.Properties.Appearance.Options.UseFont = True
        Me.txtPage5_07.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage5_07.Properties.AutoHeight = False
        Me.txtPage5_07.Size = New System.Drawing.Size(310, 25)
        Me.txtPage5_07.TabIndex = 220
        '
        'txtPage5_06
        '
        Me.txtPage5_06.EditValue = "SAMPLE COOPERATIVE LLP"
        Me.txtPage5_06.Location = New System.Drawing.Point(450, 2289)
        Me.txtPage5_06.MenuManager = Me.BarManager1
        Me.txtPage5_06.Name = "txtPage5_06"
        Me.txtPage5_06.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage5_06.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage5_06.Properties.Appearance.Options.UseFont = True
        Me.txtPage5_06.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage5_06.Properties.AutoHeight = False
        Me.txtPage5_06.Size = New System.Drawing.Size(310, 25)
        Me.txtPage5_06.TabIndex = 219
        '
        'txtPage5_03
        '
        Me.txtPage5_03.EditValue = "JOHN SAMPLE"
        Me.txtPage5_03.Location = New System.Drawing.Point(450, 2186)
        Me.txtPage5_03.MenuManager = Me.BarManager1
        Me.txtPage5_03.Name = "txtPage5_03"
        Me.txtPage5_03.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage5_03.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage5_03.Properties.Appearance.Options.UseFont = True
        Me.txtPage5_03.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage5_03.Properties.AutoHeight = False
        Me.txtPage5_03.Size = New System.Drawing.Size(310, 25)
        Me.txtPage5_03.TabIndex = 216
        '
        'cboPage5_02
        '
        Me.cboPage5_02.EditValue = "N"
        Me.cboPage5_02.Location = New System.Drawing.Point(713, 2153)
        Me.cboPage5_02.MenuManager = Me.BarManager1
        Me.cboPage5_02.Name = "cboPage5_02"
        Me.cboPage5_02.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage5_02.Properties.Appearance.Options.UseFont = True
        Me.cboPage5_02.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage5_02.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboPage5_02.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboPage5_02.Properties.Items.AddRange(New Object() {"Y", "N"})
        Me.cboPage5_02.Size = New System.Drawing.Size(47, 24)
        Me.cboPage5_02.TabIndex = 215
        '
        'LabelControl48
        '
        Me.LabelControl48.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl48.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl48.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl48.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl48.Location = New System.Drawing.Point(26, 2462)
        Me.LabelControl48.Name = "LabelControl48"
        Me.LabelControl48.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl48.TabIndex = 235
        Me.LabelControl48.Text = "11. Set the range of backup interval in days"
        '
        'LabelControl49
        '
        Me.LabelControl49.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl49.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl49.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl49.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl49.Location = New System.Drawing.Point(26, 2428)
        Me.LabelControl49.Name = "LabelControl49"
        Me.LabelControl49.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl49.TabIndex = 234
        Me.LabelControl49.Text = "10. Show the LC meter delivery progress"
        '
        'LabelControl50
        '
        Me.LabelControl50.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl50.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl50.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl50.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl50.Location = New System.Drawing.Point(26, 2394)
        Me.LabelControl50.Name = "LabelControl50"
        Me.LabelControl50.Size = New System.Drawing.Size(418, 21)
        Me.LabelControl50.TabIndex = 233
        Me.LabelControl50.Text = "9.  Emergency phone number for sales tickets"
        '
        'LabelControl51
        '
        Me.LabelControl51.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl51.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl51.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl51.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl51.Location = New System.Drawing.Point(26, 2360)
        Me.LabelControl51.Name = "LabelControl51"
        Me.LabelControl51.Size = New System.Drawing.Size(418, 21)
        Me.LabelControl51.TabIndex = 232
        Me.LabelControl51.Text = "8.  City, State Zip Code"
        '
        'LabelControl52
        '
        Me.LabelControl52.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl52.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl52.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl52.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl52.Location = New System.Drawing.Point(26, 2326)
        Me.LabelControl52.Name = "LabelControl52"
        Me.LabelControl52.Size = New System.Drawing.Size(418, 21)
        Me.LabelControl52.TabIndex = 231
        Me.LabelControl52.Text = "7.  Street / P.O. Box"
        '
        'LabelControl53
        '
        Me.LabelControl53.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl53.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl53.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl53.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl53.Location = New System.Drawing.Point(26, 2292)
        Me.LabelControl53.Name = "LabelControl53"
        Me.LabelControl53.Size = New System.Drawing.Size(418, 21)
        Me.LabelControl53.TabIndex = 230
        Me.LabelControl53.Text = "6.  Name of Member Cooperative/Company"
        '
        'LabelControl54
        '
        Me.LabelControl54.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl54.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl54.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl54.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl54.Location = New System.Drawing.Point(26, 2258)
        Me.LabelControl54.Name = "LabelControl54"
        Me.LabelControl54.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl54.TabIndex = 229
        Me.LabelControl54.Text = "5.  Default bulk plant location ID"
        '
        'LabelControl55
        '
        Me.LabelControl55.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl55.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl55.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl55.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl55.Location = New System.Drawing.Point(26, 2224)
        Me.LabelControl55.Name = "LabelControl55"
        Me.LabelControl55.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl55.TabIndex = 228
        Me.LabelControl55.Text = "4.  Does this driver gauge a bulk plant?"
        '
        'LabelControl56
        '
        Me.LabelControl56.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl56.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl56.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl56.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl56.Location = New System.Drawing.Point(26, 2190)
        Me.LabelControl56.Name = "LabelControl56"
        Me.LabelControl56.Size = New System.Drawing.Size(418, 21)
        Me.LabelControl56.TabIndex = 227
        Me.LabelControl56.Text = "3.  Driver name"
        '
        'LabelControl57
        '
        Me.LabelControl57.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl57.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl57.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl57.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl57.Location = New System.Drawing.Point(26, 2156)
        Me.LabelControl57.Name = "LabelControl57"
        Me.LabelControl57.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl57.TabIndex = 226
        Me.LabelControl57.Text = "2.  Allow multiple driver IDs on the device"
        '
        'LabelControl58
        '
        Me.LabelControl58.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl58.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl58.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl58.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl58.Location = New System.Drawing.Point(26, 2122)
        Me.LabelControl58.Name = "LabelControl58"
        Me.LabelControl58.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl58.TabIndex = 225
        Me.LabelControl58.Text = "1.  Driver location number"
        '
        'txtLPItemNumber12
        '
        Me.txtLPItemNumber12.EditValue = ""
        Me.txtLPItemNumber12.Location = New System.Drawing.Point(598, 2063)
        Me.txtLPItemNumber12.MenuManager = Me.BarManager1
        Me.txtLPItemNumber12.Name = "txtLPItemNumber12"
        Me.txtLPItemNumber12.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtLPItemNumber12.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtLPItemNumber12.Properties.Appearance.Options.UseFont = True
        Me.txtLPItemNumber12.Properties.Appearance.Options.UseForeColor = True
        Me.txtLPItemNumber12.Properties.AutoHeight = False
        Me.txtLPItemNumber12.Size = New System.Drawing.Size(162, 25)
        Me.txtLPItemNumber12.TabIndex = 201
        '
        'txtLPItemNumber11
        '
        Me.txtLPItemNumber11.EditValue = ""
        Me.txtLPItemNumber11.Location = New System.Drawing.Point(598, 2029)
        Me.txtLPItemNumber11.MenuManager = Me.BarManager1
        Me.txtLPItemNumber11.Name = "txtLPItemNumber11"
        Me.txtLPItemNumber11.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtLPItemNumber11.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtLPItemNumber11.Properties.Appearance.Options.UseFont = True
        Me.txtLPItemNumber11.Properties.Appearance.Options.UseForeColor = True
        Me.txtLPItemNumber11.Properties.AutoHeight = False
        Me.txtLPItemNumber11.Size = New System.Drawing.Size(162, 25)
        Me.txtLPItemNumber11.TabIndex = 200
        '
        'LabelControl24
        '
        Me.LabelControl24.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl24.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl24.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl24.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl24.Location = New System.Drawing.Point(26, 2066)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(566, 21)
        Me.LabelControl24.TabIndex = 213
        Me.LabelControl24.Text = "12.  LP Item Number 12"
        '
        'LabelControl25
        '
        Me.LabelControl25.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl25.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl25.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl25.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl25.Location = New System.Drawing.Point(26, 2032)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Size = New System.Drawing.Size(566, 21)
        Me.LabelControl25.TabIndex = 212
        Me.LabelControl25.Text = "11.  LP Item Number 11"
        '
        'txtLPItemNumber10
        '
        Me.txtLPItemNumber10.EditValue = ""
        Me.txtLPItemNumber10.Location = New System.Drawing.Point(598, 1995)
        Me.txtLPItemNumber10.MenuManager = Me.BarManager1
        Me.txtLPItemNumber10.Name = "txtLPItemNumber10"
        Me.txtLPItemNumber10.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtLPItemNumber10.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtLPItemNumber10.Properties.Appearance.Options.UseFont = True
        Me.txtLPItemNumber10.Properties.Appearance.Options.UseForeColor = True
        Me.txtLPItemNumber10.Properties.AutoHeight = False
        Me.txtLPItemNumber10.Size = New System.Drawing.Size(162, 25)
        Me.txtLPItemNumber10.TabIndex = 199
        '
        'txtLPItemNumber9
        '
        Me.txtLPItemNumber9.EditValue = ""
        Me.txtLPItemNumber9.Location = New System.Drawing.Point(598, 1961)
        Me.txtLPItemNumber9.MenuManager = Me.BarManager1
        Me.txtLPItemNumber9.Name = "txtLPItemNumber9"
        Me.txtLPItemNumber9.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtLPItemNumber9.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtLPItemNumber9.Properties.Appearance.Options.UseFont = True
        Me.txtLPItemNumber9.Properties.Appearance.Options.UseForeColor = True
        Me.txtLPItemNumber9.Properties.AutoHeight = False
        Me.txtLPItemNumber9.Size = New System.Drawing.Size(162, 25)
        Me.txtLPItemNumber9.TabIndex = 198
        '
        'txtLPItemNumber8
        '
        Me.txtLPItemNumber8.EditValue = ""
        Me.txtLPItemNumber8.Location = New System.Drawing.Point(598, 1927)
        Me.txtLPItemNumber8.MenuManager = Me.BarManager1
        Me.txtLPItemNumber8.Name = "txtLPItemNumber8"
        Me.txtLPItemNumber8.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtLPItemNumber8.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtLPItemNumber8.Properties.Appearance.Options.UseFont = True
        Me.txtLPItemNumber8.Properties.Appearance.Options.UseForeColor = True
        Me.txtLPItemNumber8.Properties.AutoHeight = False
        Me.txtLPItemNumber8.Size = New System.Drawing.Size(162, 25)
        Me.txtLPItemNumber8.TabIndex = 197
        '
        'LabelControl26
        '
        Me.LabelControl26.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl26.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl26.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl26.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl26.Location = New System.Drawing.Point(26, 1998)
        Me.LabelControl26.Name = "LabelControl26"
        Me.LabelControl26.Size = New System.Drawing.Size(566, 21)
        Me.LabelControl26.TabIndex = 211
        Me.LabelControl26.Text = "10.  LP Item Number 10"
        '
        'LabelControl27
        '
        Me.LabelControl27.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl27.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl27.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl27.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl27.Location = New System.Drawing.Point(26, 1964)
        Me.LabelControl27.Name = "LabelControl27"
        Me.LabelControl27.Size = New System.Drawing.Size(566, 21)
        Me.LabelControl27.TabIndex = 210
        Me.LabelControl27.Text = "9.  LP Item Number 9"
        '
        'LabelControl28
        '
        Me.LabelControl28.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl28.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl28.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl28.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl28.Location = New System.Drawing.Point(26, 1930)
        Me.LabelControl28.Name = "LabelControl28"
        Me.LabelControl28.Size = New System.Drawing.Size(566, 21)
        Me.LabelControl28.TabIndex = 209
        Me.LabelControl28.Text = "8.  LP Item Number 8"
        '
        'txtLPItemNumber7
        '
        Me.txtLPItemNumber7.EditValue = ""
        Me.txtLPItemNumber7.Location = New System.Drawing.Point(598, 1893)
        Me.txtLPItemNumber7.MenuManager = Me.BarManager1
        Me.txtLPItemNumber7.Name = "txtLPItemNumber7"
        Me.txtLPItemNumber7.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtLPItemNumber7.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtLPItemNumber7.Properties.Appearance.Options.UseFont = True
        Me.txtLPItemNumber7.Properties.Appearance.Options.UseForeColor = True
        Me.txtLPItemNumber7.Properties.AutoHeight = False
        Me.txtLPItemNumber7.Size = New System.Drawing.Size(162, 25)
        Me.txtLPItemNumber7.TabIndex = 196
        '
        'LabelControl29
        '
        Me.LabelControl29.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl29.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl29.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl29.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl29.Location = New System.Drawing.Point(26, 1896)
        Me.LabelControl29.Name = "LabelControl29"
        Me.LabelControl29.Size = New System.Drawing.Size(566, 21)
        Me.LabelControl29.TabIndex = 208
        Me.LabelControl29.Text = "7.  LP Item Number 7"
        '
        'txtLPItemNumber6
        '
        Me.txtLPItemNumber6.EditValue = ""
        Me.txtLPItemNumber6.Location = New System.Drawing.Point(598, 1859)
        Me.txtLPItemNumber6.MenuManager = Me.BarManager1
        Me.txtLPItemNumber6.Name = "txtLPItemNumber6"
        Me.txtLPItemNumber6.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtLPItemNumber6.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtLPItemNumber6.Properties.Appearance.Options.UseFont = True
        Me.txtLPItemNumber6.Properties.Appearance.Options.UseForeColor = True
        Me.txtLPItemNumber6.Properties.AutoHeight = False
        Me.txtLPItemNumber6.Size = New System.Drawing.Size(162, 25)
        Me.txtLPItemNumber6.TabIndex = 195
        '
        'txtLPItemNumber5
        '
        Me.txtLPItemNumber5.EditValue = ""
        Me.txtLPItemNumber5.Location = New System.Drawing.Point(598, 1825)
        Me.txtLPItemNumber5.MenuManager = Me.BarManager1
        Me.txtLPItemNumber5.Name = "txtLPItemNumber5"
        Me.txtLPItemNumber5.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtLPItemNumber5.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtLPItemNumber5.Properties.Appearance.Options.UseFont = True
        Me.txtLPItemNumber5.Properties.Appearance.Options.UseForeColor = True
        Me.txtLPItemNumber5.Properties.AutoHeight = False
        Me.txtLPItemNumber5.Size = New System.Drawing.Size(162, 25)
        Me.txtLPItemNumber5.TabIndex = 194
        '
        'LabelControl37
        '
        Me.LabelControl37.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl37.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl37.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl37.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl37.Location = New System.Drawing.Point(26, 1862)
        Me.LabelControl37.Name = "LabelControl37"
        Me.LabelControl37.Size = New System.Drawing.Size(566, 21)
        Me.LabelControl37.TabIndex = 207
        Me.LabelControl37.Text = "6.  LP Item Number 6"
        '
        'LabelControl38
        '
        Me.LabelControl38.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl38.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl38.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl38.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl38.Location = New System.Drawing.Point(26, 1828)
        Me.LabelControl38.Name = "LabelControl38"
        Me.LabelControl38.Size = New System.Drawing.Size(566, 21)
        Me.LabelControl38.TabIndex = 206
        Me.LabelControl38.Text = "5.  LP Item Number 5"
        '
        'txtLPItemNumber4
        '
        Me.txtLPItemNumber4.EditValue = ""
        Me.txtLPItemNumber4.Location = New System.Drawing.Point(598, 1791)
        Me.txtLPItemNumber4.MenuManager = Me.BarManager1
        Me.txtLPItemNumber4.Name = "txtLPItemNumber4"
        Me.txtLPItemNumber4.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtLPItemNumber4.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtLPItemNumber4.Properties.Appearance.Options.UseFont = True
        Me.txtLPItemNumber4.Properties.Appearance.Options.UseForeColor = True
        Me.txtLPItemNumber4.Properties.AutoHeight = False
        Me.txtLPItemNumber4.Size = New System.Drawing.Size(162, 25)
        Me.txtLPItemNumber4.TabIndex = 193
        '
        'txtLPItemNumber3
        '
        Me.txtLPItemNumber3.EditValue = ""
        Me.txtLPItemNumber3.Location = New System.Drawing.Point(598, 1757)
        Me.txtLPItemNumber3.MenuManager = Me.BarManager1
        Me.txtLPItemNumber3.Name = "txtLPItemNumber3"
        Me.txtLPItemNumber3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
    End Sub
    
End Class
