Partial Class TestTabButton
    Inherits Global.Energy_Trac._Base

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Me.LabelControl29.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl29.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl29.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl29.Location = New System.Drawing.Point(19, 221)
        Me.LabelControl29.Name = "LabelControl29"
        Me.LabelControl29.Size = New System.Drawing.Size(566, 21)
        Me.LabelControl29.TabIndex = 150
        Me.LabelControl29.Text = "7.  LP Item Number 7"
        '
        'txtLPItemNumber6
        '
        Me.txtLPItemNumber6.EditValue = ""
        Me.txtLPItemNumber6.Location = New System.Drawing.Point(591, 184)
        Me.txtLPItemNumber6.MenuManager = Me.BarManager1
        Me.txtLPItemNumber6.Name = "txtLPItemNumber6"
        Me.txtLPItemNumber6.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtLPItemNumber6.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtLPItemNumber6.Properties.Appearance.Options.UseFont = True
        Me.txtLPItemNumber6.Properties.Appearance.Options.UseForeColor = True
        Me.txtLPItemNumber6.Properties.AutoHeight = False
        Me.txtLPItemNumber6.Size = New System.Drawing.Size(162, 25)
        Me.txtLPItemNumber6.TabIndex = 5
        '
        'txtLPItemNumber5
        '
        Me.txtLPItemNumber5.EditValue = ""
        Me.txtLPItemNumber5.Location = New System.Drawing.Point(591, 150)
        Me.txtLPItemNumber5.MenuManager = Me.BarManager1
        Me.txtLPItemNumber5.Name = "txtLPItemNumber5"
        Me.txtLPItemNumber5.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtLPItemNumber5.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtLPItemNumber5.Properties.Appearance.Options.UseFont = True
        Me.txtLPItemNumber5.Properties.Appearance.Options.UseForeColor = True
        Me.txtLPItemNumber5.Properties.AutoHeight = False
        Me.txtLPItemNumber5.Size = New System.Drawing.Size(162, 25)
        Me.txtLPItemNumber5.TabIndex = 4
        '
        'LabelControl37
        '
        Me.LabelControl37.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl37.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl37.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl37.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl37.Location = New System.Drawing.Point(19, 187)
        Me.LabelControl37.Name = "LabelControl37"
        Me.LabelControl37.Size = New System.Drawing.Size(566, 21)
        Me.LabelControl37.TabIndex = 147
        Me.LabelControl37.Text = "6.  LP Item Number 6"
        '
        'LabelControl38
        '
        Me.LabelControl38.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl38.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl38.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl38.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl38.Location = New System.Drawing.Point(19, 153)
        Me.LabelControl38.Name = "LabelControl38"
        Me.LabelControl38.Size = New System.Drawing.Size(566, 21)
        Me.LabelControl38.TabIndex = 146
        Me.LabelControl38.Text = "5.  LP Item Number 5"
        '
        'txtLPItemNumber4
        '
        Me.txtLPItemNumber4.EditValue = ""
        Me.txtLPItemNumber4.Location = New System.Drawing.Point(591, 116)
        Me.txtLPItemNumber4.MenuManager = Me.BarManager1
        Me.txtLPItemNumber4.Name = "txtLPItemNumber4"
        Me.txtLPItemNumber4.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtLPItemNumber4.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtLPItemNumber4.Properties.Appearance.Options.UseFont = True
        Me.txtLPItemNumber4.Properties.Appearance.Options.UseForeColor = True
        Me.txtLPItemNumber4.Properties.AutoHeight = False
        Me.txtLPItemNumber4.Size = New System.Drawing.Size(162, 25)
        Me.txtLPItemNumber4.TabIndex = 3
        '
        'txtLPItemNumber3
        '
        Me.txtLPItemNumber3.EditValue = ""
        Me.txtLPItemNumber3.Location = New System.Drawing.Point(591, 82)
        Me.txtLPItemNumber3.MenuManager = Me.BarManager1
        Me.txtLPItemNumber3.Name = "txtLPItemNumber3"
        Me.txtLPItemNumber3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtLPItemNumber3.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtLPItemNumber3.Properties.Appearance.Options.UseFont = True
        Me.txtLPItemNumber3.Properties.Appearance.Options.UseForeColor = True
        Me.txtLPItemNumber3.Properties.AutoHeight = False
        Me.txtLPItemNumber3.Size = New System.Drawing.Size(162, 25)
        Me.txtLPItemNumber3.TabIndex = 2
        '
        'txtLPItemNumber2
        '
        Me.txtLPItemNumber2.EditValue = ""
        Me.txtLPItemNumber2.Location = New System.Drawing.Point(591, 48)
        Me.txtLPItemNumber2.MenuManager = Me.BarManager1
        Me.txtLPItemNumber2.Name = "txtLPItemNumber2"
        Me.txtLPItemNumber2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtLPItemNumber2.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtLPItemNumber2.Properties.Appearance.Options.UseFont = True
        Me.txtLPItemNumber2.Properties.Appearance.Options.UseForeColor = True
        Me.txtLPItemNumber2.Properties.AutoHeight = False
        Me.txtLPItemNumber2.Size = New System.Drawing.Size(162, 25)
        Me.txtLPItemNumber2.TabIndex = 1
        '
        'LabelControl34
        '
        Me.LabelControl34.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl34.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl34.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl34.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl34.Location = New System.Drawing.Point(19, 119)
        Me.LabelControl34.Name = "LabelControl34"
        Me.LabelControl34.Size = New System.Drawing.Size(566, 21)
        Me.LabelControl34.TabIndex = 142
        Me.LabelControl34.Text = "4.  LP Item Number 4"
        '
        'LabelControl35
        '
        Me.LabelControl35.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl35.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl35.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl35.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl35.Location = New System.Drawing.Point(19, 85)
        Me.LabelControl35.Name = "LabelControl35"
        Me.LabelControl35.Size = New System.Drawing.Size(566, 21)
        Me.LabelControl35.TabIndex = 141
        Me.LabelControl35.Text = "3.  LP Item Number 3"
        '
        'LabelControl36
        '
        Me.LabelControl36.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl36.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl36.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl36.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl36.Location = New System.Drawing.Point(19, 51)
        Me.LabelControl36.Name = "LabelControl36"
        Me.LabelControl36.Size = New System.Drawing.Size(566, 21)
        Me.LabelControl36.TabIndex = 140
        Me.LabelControl36.Text = "2.  LP Item Number 2"
        '
        'txtLPItemNumber1
        '
        Me.txtLPItemNumber1.EditValue = ""
        Me.txtLPItemNumber1.Location = New System.Drawing.Point(591, 14)
        Me.txtLPItemNumber1.MenuManager = Me.BarManager1
        Me.txtLPItemNumber1.Name = "txtLPItemNumber1"
        Me.txtLPItemNumber1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtLPItemNumber1.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtLPItemNumber1.Properties.Appearance.Options.UseFont = True
        Me.txtLPItemNumber1.Properties.Appearance.Options.UseForeColor = True
        Me.txtLPItemNumber1.Properties.AutoHeight = False
        Me.txtLPItemNumber1.Size = New System.Drawing.Size(162, 25)
        Me.txtLPItemNumber1.TabIndex = 0
        '
        'LabelControl33
        '
        Me.LabelControl33.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl33.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl33.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl33.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl33.Location = New System.Drawing.Point(19, 17)
        Me.LabelControl33.Name = "LabelControl33"
        Me.LabelControl33.Size = New System.Drawing.Size(566, 21)
        Me.LabelControl33.TabIndex = 138
        Me.LabelControl33.Text = "1.  LP Item Number 1"
        '
        'pge4
        '
        Me.pge4.Controls.Add(Me.txtSpecialPetroleumItemNumber12)
        Me.pge4.Controls.Add(Me.txtSpecialPetroleumItemNumber11)
        Me.pge4.Controls.Add(Me.LabelControl30)
        Me.pge4.Controls.Add(Me.LabelControl31)
        Me.pge4.Controls.Add(Me.txtSpecialPetroleumItemNumber10)
        Me.pge4.Controls.Add(Me.txtSpecialPetroleumItemNumber9)
        Me.pge4.Controls.Add(Me.txtSpecialPetroleumItemNumber8)
        Me.pge4.Controls.Add(Me.LabelControl32)
        Me.pge4.Controls.Add(Me.LabelControl39)
        Me.pge4.Controls.Add(Me.LabelControl40)
        Me.pge4.Controls.Add(Me.txtSpecialPetroleumItemNumber7)
        Me.pge4.Controls.Add(Me.LabelControl41)
        Me.pge4.Controls.Add(Me.txtSpecialPetroleumItemNumber6)
        Me.pge4.Controls.Add(Me.txtSpecialPetroleumItemNumber5)
        Me.pge4.Controls.Add(Me.LabelControl42)
        Me.pge4.Controls.Add(Me.LabelControl43)
        Me.pge4.Controls.Add(Me.txtSpecialPetroleumItemNumber4)
        Me.pge4.Controls.Add(Me.txtSpecialPetroleumItemNumber3)
        Me.pge4.Controls.Add(Me.txtSpecialPetroleumItemNumber2)
        Me.pge4.Controls.Add(Me.LabelControl44)
        Me.pge4.Controls.Add(Me.LabelControl45)
        Me.pge4.Controls.Add(Me.LabelControl46)
        Me.pge4.Controls.Add(Me.txtSpecialPetroleumItemNumber1)
        Me.pge4.Controls.Add(Me.LabelControl47)
        Me.pge4.Name = "pge4"
        Me.pge4.Size = New System.Drawing.Size(770, 419)
        Me.pge4.Text = "Spec Petro"
        '
        'txtSpecialPetroleumItemNumber12
        '
        Me.txtSpecialPetroleumItemNumber12.EditValue = ""
        Me.txtSpecialPetroleumItemNumber12.Location = New System.Drawing.Point(591, 388)
        Me.txtSpecialPetroleumItemNumber12.MenuManager = Me.BarManager1
        Me.txtSpecialPetroleumItemNumber12.Name = "txtSpecialPetroleumItemNumber12"
        Me.txtSpecialPetroleumItemNumber12.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtSpecialPetroleumItemNumber12.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtSpecialPetroleumItemNumber12.Properties.Appearance.Options.UseFont = True
        Me.txtSpecialPetroleumItemNumber12.Properties.Appearance.Options.UseForeColor = True
        Me.txtSpecialPetroleumItemNumber12.Properties.AutoHeight = False
        Me.txtSpecialPetroleumItemNumber12.Size = New System.Drawing.Size(162, 25)
        Me.txtSpecialPetroleumItemNumber12.TabIndex = 11
        '
        'txtSpecialPetroleumItemNumber11
        '
        Me.txtSpecialPetroleumItemNumber11.EditValue = ""
        Me.txtSpecialPetroleumItemNumber11.Location = New System.Drawing.Point(591, 354)
        Me.txtSpecialPetroleumItemNumber11.MenuManager = Me.BarManager1
        Me.txtSpecialPetroleumItemNumber11.Name = "txtSpecialPetroleumItemNumber11"
        Me.txtSpecialPetroleumItemNumber11.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtSpecialPetroleumItemNumber11.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtSpecialPetroleumItemNumber11.Properties.Appearance.Options.UseFont = True
        Me.txtSpecialPetroleumItemNumber11.Properties.Appearance.Options.UseForeColor = True
        Me.txtSpecialPetroleumItemNumber11.Properties.AutoHeight = False
        Me.txtSpecialPetroleumItemNumber11.Size = New System.Drawing.Size(162, 25)
        Me.txtSpecialPetroleumItemNumber11.TabIndex = 10
        '
        'LabelControl30
        '
        Me.LabelControl30.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl30.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl30.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl30.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl30.Location = New System.Drawing.Point(19, 391)
        Me.LabelControl30.Name = "LabelControl30"
        Me.LabelControl30.Size = New System.Drawing.Size(566, 21)
        Me.LabelControl30.TabIndex = 183
        Me.LabelControl30.Text = "12.  Special Petroleum Item Number 12"
        '
        'LabelControl31
        '
        Me.LabelControl31.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl31.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl31.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl31.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl31.Location = New System.Drawing.Point(19, 357)
        Me.LabelControl31.Name = "LabelControl31"
        Me.LabelControl31.Size = New System.Drawing.Size(566, 21)
        Me.LabelControl31.TabIndex = 182
        Me.LabelControl31.Text = "11.  Special Petroleum Item Number 11"
        '
        'txtSpecialPetroleumItemNumber10
        '
        Me.txtSpecialPetroleumItemNumber10.EditValue = ""
        Me.txtSpecialPetroleumItemNumber10.Location = New System.Drawing.Point(591, 320)
        Me.txtSpecialPetroleumItemNumber10.MenuManager = Me.BarManager1
        Me.txtSpecialPetroleumItemNumber10.Name = "txtSpecialPetroleumItemNumber10"
        Me.txtSpecialPetroleumItemNumber10.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtSpecialPetroleumItemNumber10.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtSpecialPetroleumItemNumber10.Properties.Appearance.Options.UseFont = True
        Me.txtSpecialPetroleumItemNumber10.Properties.Appearance.Options.UseForeColor = True
        Me.txtSpecialPetroleumItemNumber10.Properties.AutoHeight = False
        Me.txtSpecialPetroleumItemNumber10.Size = New System.Drawing.Size(162, 25)
        Me.txtSpecialPetroleumItemNumber10.TabIndex = 9
        '
        'txtSpecialPetroleumItemNumber9
        '
        Me.txtSpecialPetroleumItemNumber9.EditValue = ""
        Me.txtSpecialPetroleumItemNumber9.Location = New System.Drawing.Point(591, 286)
        Me.txtSpecialPetroleumItemNumber9.MenuManager = Me.BarManager1
        Me.txtSpecialPetroleumItemNumber9.Name = "txtSpecialPetroleumItemNumber9"
        Me.txtSpecialPetroleumItemNumber9.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtSpecialPetroleumItemNumber9.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtSpecialPetroleumItemNumber9.Properties.Appearance.Options.UseFont = True
        Me.txtSpecialPetroleumItemNumber9.Properties.Appearance.Options.UseForeColor = True
        Me.txtSpecialPetroleumItemNumber9.Properties.AutoHeight = False
        Me.txtSpecialPetroleumItemNumber9.Size = New System.Drawing.Size(162, 25)
        Me.txtSpecialPetroleumItemNumber9.TabIndex = 8
        '
        'txtSpecialPetroleumItemNumber8
        '
        Me.txtSpecialPetroleumItemNumber8.EditValue = ""
        Me.txtSpecialPetroleumItemNumber8.Location = New System.Drawing.Point(591, 252)
        Me.txtSpecialPetroleumItemNumber8.MenuManager = Me.BarManager1
        Me.txtSpecialPetroleumItemNumber8.Name = "txtSpecialPetroleumItemNumber8"
        Me.txtSpecialPetroleumItemNumber8.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtSpecialPetroleumItemNumber8.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtSpecialPetroleumItemNumber8.Properties.Appearance.Options.UseFont = True
        Me.txtSpecialPetroleumItemNumber8.Properties.Appearance.Options.UseForeColor = True
        Me.txtSpecialPetroleumItemNumber8.Properties.AutoHeight = False
        Me.txtSpecialPetroleumItemNumber8.Size = New System.Drawing.Size(162, 25)
        Me.txtSpecialPetroleumItemNumber8.TabIndex = 7
        '
        'LabelControl32
        '
        Me.LabelControl32.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl32.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl32.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl32.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl32.Location = New System.Drawing.Point(19, 323)
        Me.LabelControl32.Name = "LabelControl32"
        Me.LabelControl32.Size = New System.Drawing.Size(566, 21)
        Me.LabelControl32.TabIndex = 178
        Me.LabelControl32.Text = "10.  Special Petroleum Item Number 10"
        '
        'LabelControl39
        '
        Me.LabelControl39.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl39.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl39.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl39.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl39.Location = New System.Drawing.Point(19, 289)
        Me.LabelControl39.Name = "LabelControl39"
        Me.LabelControl39.Size = New System.Drawing.Size(566, 21)
        Me.LabelControl39.TabIndex = 177
        Me.LabelControl39.Text = "9.  Special Petroleum Item Number 9"
        '
        'LabelControl40
        '
        Me.LabelControl40.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl40.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl40.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl40.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl40.Location = New System.Drawing.Point(19, 255)
        Me.LabelControl40.Name = "LabelControl40"
        Me.LabelControl40.Size = New System.Drawing.Size(566, 21)
        Me.LabelControl40.TabIndex = 176
        Me.LabelControl40.Text = "8.  Special Petroleum Item Number 8"
        '
        'txtSpecialPetroleumItemNumber7
        '
        Me.txtSpecialPetroleumItemNumber7.EditValue = ""
        Me.txtSpecialPetroleumItemNumber7.Location = New System.Drawing.Point(591, 218)
        Me.txtSpecialPetroleumItemNumber7.MenuManager = Me.BarManager1
        Me.txtSpecialPetroleumItemNumber7.Name = "txtSpecialPetroleumItemNumber7"
        Me.txtSpecialPetroleumItemNumber7.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtSpecialPetroleumItemNumber7.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtSpecialPetroleumItemNumber7.Properties.Appearance.Options.UseFont = True
        Me.txtSpecialPetroleumItemNumber7.Properties.Appearance.Options.UseForeColor = True
        Me.txtSpecialPetroleumItemNumber7.Properties.AutoHeight = False
        Me.txtSpecialPetroleumItemNumber7.Size = New System.Drawing.Size(162, 25)
        Me.txtSpecialPetroleumItemNumber7.TabIndex = 6
        '
        'LabelControl41
        '
        Me.LabelControl41.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl41.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl41.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl41.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl41.Location = New System.Drawing.Point(19, 221)
        Me.LabelControl41.Name = "LabelControl41"
        Me.LabelControl41.Size = New System.Drawing.Size(566, 21)
        Me.LabelControl41.TabIndex = 174
        Me.LabelControl41.Text = "7.  Special Petroleum Item Number 7"
        '
        'txtSpecialPetroleumItemNumber6
        '
        Me.txtSpecialPetroleumItemNumber6.EditValue = ""
        Me.txtSpecialPetroleumItemNumber6.Location = New System.Drawing.Point(591, 184)
        Me.txtSpecialPetroleumItemNumber6.MenuManager = Me.BarManager1
        Me.txtSpecialPetroleumItemNumber6.Name = "txtSpecialPetroleumItemNumber6"
        Me.txtSpecialPetroleumItemNumber6.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtSpecialPetroleumItemNumber6.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtSpecialPetroleumItemNumber6.Properties.Appearance.Options.UseFont = True
        Me.txtSpecialPetroleumItemNumber6.Properties.Appearance.Options.UseForeColor = True
        Me.txtSpecialPetroleumItemNumber6.Properties.AutoHeight = False
        Me.txtSpecialPetroleumItemNumber6.Size = New System.Drawing.Size(162, 25)
        Me.txtSpecialPetroleumItemNumber6.TabIndex = 5
        '
        'txtSpecialPetroleumItemNumber5
        '
        Me.txtSpecialPetroleumItemNumber5.EditValue = ""
        Me.txtSpecialPetroleumItemNumber5.Location = New System.Drawing.Point(591, 150)
        Me.txtSpecialPetroleumItemNumber5.MenuManager = Me.BarManager1
        Me.txtSpecialPetroleumItemNumber5.Name = "txtSpecialPetroleumItemNumber5"
        Me.txtSpecialPetroleumItemNumber5.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtSpecialPetroleumItemNumber5.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtSpecialPetroleumItemNumber5.Properties.Appearance.Options.UseFont = True
        Me.txtSpecialPetroleumItemNumber5.Properties.Appearance.Options.UseForeColor = True
        Me.txtSpecialPetroleumItemNumber5.Properties.AutoHeight = False
        Me.txtSpecialPetroleumItemNumber5.Size = New System.Drawing.Size(162, 25)
        Me.txtSpecialPetroleumItemNumber5.TabIndex = 4
        '
        'LabelControl42
        '
        Me.LabelControl42.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl42.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl42.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl42.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl42.Location = New System.Drawing.Point(19, 187)
        Me.LabelControl42.Name = "LabelControl42"
        Me.LabelControl42.Size = New System.Drawing.Size(566, 21)
        Me.LabelControl42.TabIndex = 171
        Me.LabelControl42.Text = "6.  Special Petroleum Item Number 6"
        '
        'LabelControl43
        '
        Me.LabelControl43.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl43.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl43.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl43.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl43.Location = New System.Drawing.Point(19, 153)
        Me.LabelControl43.Name = "LabelControl43"
        Me.LabelControl43.Size = New System.Drawing.Size(566, 21)
        Me.LabelControl43.TabIndex = 170
        Me.LabelControl43.Text = "5.  Special Petroleum Item Number 5"
        '
        'txtSpecialPetroleumItemNumber4
        '
        Me.txtSpecialPetroleumItemNumber4.EditValue = ""
        Me.txtSpecialPetroleumItemNumber4.Location = New System.Drawing.Point(591, 116)
        Me.txtSpecialPetroleumItemNumber4.MenuManager = Me.BarManager1
        Me.txtSpecialPetroleumItemNumber4.Name = "txtSpecialPetroleumItemNumber4"
        Me.txtSpecialPetroleumItemNumber4.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtSpecialPetroleumItemNumber4.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtSpecialPetroleumItemNumber4.Properties.Appearance.Options.UseFont = True
        Me.txtSpecialPetroleumItemNumber4.Properties.Appearance.Options.UseForeColor = True
        Me.txtSpecialPetroleumItemNumber4.Properties.AutoHeight = False
        Me.txtSpecialPetroleumItemNumber4.Size = New System.Drawing.Size(162, 25)
        Me.txtSpecialPetroleumItemNumber4.TabIndex = 3
        '
        'txtSpecialPetroleumItemNumber3
        '
        Me.txtSpecialPetroleumItemNumber3.EditValue = ""
        Me.txtSpecialPetroleumItemNumber3.Location = New System.Drawing.Point(591, 82)
        Me.txtSpecialPetroleumItemNumber3.MenuManager = Me.BarManager1
        Me.txtSpecialPetroleumItemNumber3.Name = "txtSpecialPetroleumItemNumber3"
        Me.txtSpecialPetroleumItemNumber3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtSpecialPetroleumItemNumber3.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtSpecialPetroleumItemNumber3.Properties.Appearance.Options.UseFont = True
        Me.txtSpecialPetroleumItemNumber3.Properties.Appearance.Options.UseForeColor = True
        Me.txtSpecialPetroleumItemNumber3.Properties.AutoHeight = False
        Me.txtSpecialPetroleumItemNumber3.Size = New System.Drawing.Size(162, 25)
        Me.txtSpecialPetroleumItemNumber3.TabIndex = 2
        '
        'txtSpecialPetroleumItemNumber2
        '
        Me.txtSpecialPetroleumItemNumber2.EditValue = ""
        Me.txtSpecialPetroleumItemNumber2.Location = New System.Drawing.Point(591, 48)
        Me.txtSpecialPetroleumItemNumber2.MenuManager = Me.BarManager1
        Me.txtSpecialPetroleumItemNumber2.Name = "txtSpecialPetroleumItemNumber2"
        Me.txtSpecialPetroleumItemNumber2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtSpecialPetroleumItemNumber2.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtSpecialPetroleumItemNumber2.Properties.Appearance.Options.UseFont = True
        Me.txtSpecialPetroleumItemNumber2.Properties.Appearance.Options.UseForeColor = True
        Me.txtSpecialPetroleumItemNumber2.Properties.AutoHeight = False
        Me.txtSpecialPetroleumItemNumber2.Size = New System.Drawing.Size(162, 25)
        Me.txtSpecialPetroleumItemNumber2.TabIndex = 1
        '
        'LabelControl44
        '
        Me.LabelControl44.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl44.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl44.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl44.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl44.Location = New System.Drawing.Point(19, 119)
        Me.LabelControl44.Name = "LabelControl44"
        Me.LabelControl44.Size = New System.Drawing.Size(566, 21)
        Me.LabelControl44.TabIndex = 166
        Me.LabelControl44.Text = "4.  Special Petroleum Item Number 4"
        '
        'LabelControl45
        '
        Me.LabelControl45.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl45.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl45.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl45.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl45.Location = New System.Drawing.Point(19, 85)
        Me.LabelControl45.Name = "LabelControl45"
        Me.LabelControl45.Size = New System.Drawing.Size(566, 21)
        Me.LabelControl45.TabIndex = 165
        Me.LabelControl45.Text = "3.  Special Petroleum Item Number 3"
        '
        'LabelControl46
        '
        Me.LabelControl46.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl46.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl46.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl46.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl46.Location = New System.Drawing.Point(19, 51)
        Me.LabelControl46.Name = "LabelControl46"
        Me.LabelControl46.Size = New System.Drawing.Size(566, 21)
        Me.LabelControl46.TabIndex = 164
        Me.LabelControl46.Text = "2.  Special Petroleum Item Number 2"
        '
        'txtSpecialPetroleumItemNumber1
        '
        Me.txtSpecialPetroleumItemNumber1.EditValue = ""
        Me.txtSpecialPetroleumItemNumber1.Location = New System.Drawing.Point(591, 14)
        Me.txtSpecialPetroleumItemNumber1.MenuManager = Me.BarManager1
        Me.txtSpecialPetroleumItemNumber1.Name = "txtSpecialPetroleumItemNumber1"
        Me.txtSpecialPetroleumItemNumber1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtSpecialPetroleumItemNumber1.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtSpecialPetroleumItemNumber1.Properties.Appearance.Options.UseFont = True
        Me.txtSpecialPetroleumItemNumber1.Properties.Appearance.Options.UseForeColor = True
        Me.txtSpecialPetroleumItemNumber1.Properties.AutoHeight = False
        Me.txtSpecialPetroleumItemNumber1.Size = New System.Drawing.Size(162, 25)
        Me.txtSpecialPetroleumItemNumber1.TabIndex = 0
        '
        'LabelControl47
        '
        Me.LabelControl47.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl47.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl47.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl47.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl47.Location = New System.Drawing.Point(19, 17)
        Me.LabelControl47.Name = "LabelControl47"
        Me.LabelControl47.Size = New System.Drawing.Size(566, 21)
        Me.LabelControl47.TabIndex = 162
        Me.LabelControl47.Text = "1.  Special Petroleum Item Number 1"
        '
        'pge5
        '
        Me.pge5.Controls.Add(Me.txtPage5_05)
        Me.pge5.Controls.Add(Me.txtPage5_11)
        Me.pge5.Controls.Add(Me.cboPage5_04)
        Me.pge5.Controls.Add(Me.txtPage5_09)
        Me.pge5.Controls.Add(Me.txtPage5_08)
        Me.pge5.Controls.Add(Me.txtPage5_01)
        Me.pge5.Controls.Add(Me.cboPage5_10)
        Me.pge5.Controls.Add(Me.txtPage5_07)
        Me.pge5.Controls.Add(Me.txtPage5_06)
        Me.pge5.Controls.Add(Me.txtPage5_03)
        Me.pge5.Controls.Add(Me.cboPage5_02)
        Me.pge5.Controls.Add(Me.LabelControl48)
        Me.pge5.Controls.Add(Me.LabelControl49)
        Me.pge5.Controls.Add(Me.LabelControl50)
        Me.pge5.Controls.Add(Me.LabelControl51)
        Me.pge5.Controls.Add(Me.LabelControl52)
        Me.pge5.Controls.Add(Me.LabelControl53)
        Me.pge5.Controls.Add(Me.LabelControl54)
        Me.pge5.Controls.Add(Me.LabelControl55)
        Me.pge5.Controls.Add(Me.LabelControl56)
        Me.pge5.Controls.Add(Me.LabelControl57)
        Me.pge5.Controls.Add(Me.LabelControl58)
        Me.pge5.Name = "pge5"
        Me.pge5.Size = New System.Drawing.Size(770, 419)
        Me.pge5.Text = "Page 5"
        '
        'txtPage5_05
        '
        Me.txtPage5_05.EditValue = "505"
        Me.txtPage5_05.Location = New System.Drawing.Point(706, 150)
        Me.txtPage5_05.MenuManager = Me.BarManager1
        Me.txtPage5_05.Name = "txtPage5_05"
        Me.txtPage5_05.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage5_05.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage5_05.Properties.Appearance.Options.UseFont = True
        Me.txtPage5_05.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage5_05.Properties.AutoHeight = False
        Me.txtPage5_05.Size = New System.Drawing.Size(47, 25)
        Me.txtPage5_05.TabIndex = 4
        '
        'txtPage5_11
        '
        Me.txtPage5_11.EditValue = "1"
        Me.txtPage5_11.Location = New System.Drawing.Point(706, 354)
        Me.txtPage5_11.MenuManager = Me.BarManager1
        Me.txtPage5_11.Name = "txtPage5_11"
        Me.txtPage5_11.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage5_11.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage5_11.Properties.Appearance.Options.UseFont = True
        Me.txtPage5_11.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage5_11.Properties.AutoHeight = False
        Me.txtPage5_11.Size = New System.Drawing.Size(47, 25)
        Me.txtPage5_11.TabIndex = 10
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
        Me.cboPage5_04.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboPage5_04.Properties.Items.AddRange(New Object() {"Y", "N"})
        Me.cboPage5_04.Size = New System.Drawing.Size(47, 24)
        Me.cboPage5_04.TabIndex = 3
        '
        'txtPage5_09
        '
        Me.txtPage5_09.EditValue = "(800) 424-9300"
        Me.txtPage5_09.Location = New System.Drawing.Point(443, 286)
        Me.txtPage5_09.MenuManager = Me.BarManager1
        Me.txtPage5_09.Name = "txtPage5_09"
        Me.txtPage5_09.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage5_09.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtPage5_09.Properties.Appearance.Options.UseFont = True
        Me.txtPage5_09.Properties.Appearance.Options.UseForeColor = True
        Me.txtPage5_09.Properties.AutoHeight = False
        Me.txtPage5_09.Size = New System.Drawing.Size(310, 25)
        Me.txtPage5_09.TabIndex = 8
        '
        'txtPage5_08
        '
        Me.txtPage5_08.EditValue = "ANYTOWN, ST  00000"
        Me.txtPage5_08.Location = New System.Drawing.Point(443, 252)
        Me.txtPage5_08.MenuManager = Me.BarManager1
        Me.txtPage5_08.Name = "txtPage5_08"
        Me.txtPage5_08.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtPage5_08.Properties.Appearance.ForeColor = System.Drawing.Color.Black
    End Sub

End Class
