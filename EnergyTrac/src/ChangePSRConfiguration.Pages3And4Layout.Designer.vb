Partial Class ChangePSRConfiguration
    Inherits _Base

    'NOTE: The following procedure is required by the Component Designer
    'It can be modified using the Component Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'LabelControl17
        '
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl17.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl17.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl17.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl17.Location = New System.Drawing.Point(19, 259)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl17.TabIndex = 110
        Me.LabelControl17.Text = "8.  Premium unleaded gasohol item ID (0 if none)"
        '
        'LabelControl18
        '
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl18.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl18.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl18.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl18.Location = New System.Drawing.Point(19, 226)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl18.TabIndex = 109
        Me.LabelControl18.Text = "7.  Unleaded gasohol item ID (0 if none)"
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl19.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl19.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl19.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl19.Location = New System.Drawing.Point(19, 193)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl19.TabIndex = 108
        Me.LabelControl19.Text = "6.  Highest liquid fuel item ID"
        '
        'LabelControl20
        '
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl20.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl20.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl20.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl20.Location = New System.Drawing.Point(19, 160)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl20.TabIndex = 107
        Me.LabelControl20.Text = "5.  Lowest liquid fuel item ID"
        '
        'LabelControl21
        '
        Me.LabelControl21.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl21.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl21.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl21.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl21.Location = New System.Drawing.Point(19, 129)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl21.TabIndex = 106
        Me.LabelControl21.Text = "4.  Standard LP item ID or enter the word FILE if you use multiple LP item IDs"
        '
        'LabelControl22
        '
        Me.LabelControl22.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl22.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl22.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl22.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl22.Location = New System.Drawing.Point(19, 93)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl22.TabIndex = 105
        Me.LabelControl22.Text = "3.  Allow use of Terms 01 on Charge Tickets"
        '
        'LabelControl23
        '
        Me.LabelControl23.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl23.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl23.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl23.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl23.Location = New System.Drawing.Point(19, 27)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl23.TabIndex = 104
        Me.LabelControl23.Text = "1.  Use Invoice Ticket # for Receipt Ticket #"
        '
        'tab3
        '
        Me.tab3.Controls.Add(Me.txtLPItemNumber12)
        Me.tab3.Controls.Add(Me.txtLPItemNumber11)
        Me.tab3.Controls.Add(Me.LabelControl24)
        Me.tab3.Controls.Add(Me.LabelControl25)
        Me.tab3.Controls.Add(Me.txtLPItemNumber10)
        Me.tab3.Controls.Add(Me.txtLPItemNumber9)
        Me.tab3.Controls.Add(Me.txtLPItemNumber8)
        Me.tab3.Controls.Add(Me.LabelControl26)
        Me.tab3.Controls.Add(Me.LabelControl27)
        Me.tab3.Controls.Add(Me.LabelControl28)
        Me.tab3.Controls.Add(Me.txtLPItemNumber7)
        Me.tab3.Controls.Add(Me.LabelControl29)
        Me.tab3.Controls.Add(Me.txtLPItemNumber6)
        Me.tab3.Controls.Add(Me.txtLPItemNumber5)
        Me.tab3.Controls.Add(Me.LabelControl37)
        Me.tab3.Controls.Add(Me.LabelControl38)
        Me.tab3.Controls.Add(Me.txtLPItemNumber4)
        Me.tab3.Controls.Add(Me.txtLPItemNumber3)
        Me.tab3.Controls.Add(Me.txtLPItemNumber2)
        Me.tab3.Controls.Add(Me.LabelControl34)
        Me.tab3.Controls.Add(Me.LabelControl35)
        Me.tab3.Controls.Add(Me.LabelControl36)
        Me.tab3.Controls.Add(Me.txtLPItemNumber1)
        Me.tab3.Controls.Add(Me.LabelControl33)
        Me.tab3.Name = "tab3"
        Me.tab3.Size = New System.Drawing.Size(781, 449)
        Me.tab3.Text = "LP Items"
        '
        'txtLPItemNumber12
        '
        Me.txtLPItemNumber12.EditValue = ""
        Me.txtLPItemNumber12.Location = New System.Drawing.Point(591, 398)
        Me.txtLPItemNumber12.MenuManager = Me.BarManager1
        Me.txtLPItemNumber12.Name = "txtLPItemNumber12"
        Me.txtLPItemNumber12.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtLPItemNumber12.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtLPItemNumber12.Properties.Appearance.Options.UseFont = True
        Me.txtLPItemNumber12.Properties.Appearance.Options.UseForeColor = True
        Me.txtLPItemNumber12.Properties.AutoHeight = False
        Me.txtLPItemNumber12.Properties.ReadOnly = True
        Me.txtLPItemNumber12.Size = New System.Drawing.Size(162, 25)
        Me.txtLPItemNumber12.TabIndex = 12
        Me.txtLPItemNumber12.Tag = "lp_item12"
        '
        'txtLPItemNumber11
        '
        Me.txtLPItemNumber11.EditValue = ""
        Me.txtLPItemNumber11.Location = New System.Drawing.Point(591, 364)
        Me.txtLPItemNumber11.MenuManager = Me.BarManager1
        Me.txtLPItemNumber11.Name = "txtLPItemNumber11"
        Me.txtLPItemNumber11.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtLPItemNumber11.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtLPItemNumber11.Properties.Appearance.Options.UseFont = True
        Me.txtLPItemNumber11.Properties.Appearance.Options.UseForeColor = True
        Me.txtLPItemNumber11.Properties.AutoHeight = False
        Me.txtLPItemNumber11.Properties.ReadOnly = True
        Me.txtLPItemNumber11.Size = New System.Drawing.Size(162, 25)
        Me.txtLPItemNumber11.TabIndex = 11
        Me.txtLPItemNumber11.Tag = "lp_item11"
        '
        'LabelControl24
        '
        Me.LabelControl24.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl24.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl24.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl24.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl24.Location = New System.Drawing.Point(19, 401)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(566, 21)
        Me.LabelControl24.TabIndex = 159
        Me.LabelControl24.Text = "12.  LP Item Number 12"
        '
        'LabelControl25
        '
        Me.LabelControl25.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl25.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl25.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl25.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl25.Location = New System.Drawing.Point(19, 367)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Size = New System.Drawing.Size(566, 21)
        Me.LabelControl25.TabIndex = 158
        Me.LabelControl25.Text = "11.  LP Item Number 11"
        '
        'txtLPItemNumber10
        '
        Me.txtLPItemNumber10.EditValue = ""
        Me.txtLPItemNumber10.Location = New System.Drawing.Point(591, 330)
        Me.txtLPItemNumber10.MenuManager = Me.BarManager1
        Me.txtLPItemNumber10.Name = "txtLPItemNumber10"
        Me.txtLPItemNumber10.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtLPItemNumber10.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtLPItemNumber10.Properties.Appearance.Options.UseFont = True
        Me.txtLPItemNumber10.Properties.Appearance.Options.UseForeColor = True
        Me.txtLPItemNumber10.Properties.AutoHeight = False
        Me.txtLPItemNumber10.Properties.ReadOnly = True
        Me.txtLPItemNumber10.Size = New System.Drawing.Size(162, 25)
        Me.txtLPItemNumber10.TabIndex = 10
        Me.txtLPItemNumber10.Tag = "lp_item10"
        '
        'txtLPItemNumber9
        '
        Me.txtLPItemNumber9.EditValue = ""
        Me.txtLPItemNumber9.Location = New System.Drawing.Point(591, 296)
        Me.txtLPItemNumber9.MenuManager = Me.BarManager1
        Me.txtLPItemNumber9.Name = "txtLPItemNumber9"
        Me.txtLPItemNumber9.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtLPItemNumber9.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtLPItemNumber9.Properties.Appearance.Options.UseFont = True
        Me.txtLPItemNumber9.Properties.Appearance.Options.UseForeColor = True
        Me.txtLPItemNumber9.Properties.AutoHeight = False
        Me.txtLPItemNumber9.Properties.ReadOnly = True
        Me.txtLPItemNumber9.Size = New System.Drawing.Size(162, 25)
        Me.txtLPItemNumber9.TabIndex = 9
        Me.txtLPItemNumber9.Tag = "lp_item9"
        '
        'txtLPItemNumber8
        '
        Me.txtLPItemNumber8.EditValue = ""
        Me.txtLPItemNumber8.Location = New System.Drawing.Point(591, 262)
        Me.txtLPItemNumber8.MenuManager = Me.BarManager1
        Me.txtLPItemNumber8.Name = "txtLPItemNumber8"
        Me.txtLPItemNumber8.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtLPItemNumber8.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtLPItemNumber8.Properties.Appearance.Options.UseFont = True
        Me.txtLPItemNumber8.Properties.Appearance.Options.UseForeColor = True
        Me.txtLPItemNumber8.Properties.AutoHeight = False
        Me.txtLPItemNumber8.Properties.ReadOnly = True
        Me.txtLPItemNumber8.Size = New System.Drawing.Size(162, 25)
        Me.txtLPItemNumber8.TabIndex = 8
        Me.txtLPItemNumber8.Tag = "lp_item8"
        '
        'LabelControl26
        '
        Me.LabelControl26.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl26.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl26.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl26.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl26.Location = New System.Drawing.Point(19, 333)
        Me.LabelControl26.Name = "LabelControl26"
        Me.LabelControl26.Size = New System.Drawing.Size(566, 21)
        Me.LabelControl26.TabIndex = 154
        Me.LabelControl26.Text = "10.  LP Item Number 10"
        '
        'LabelControl27
        '
        Me.LabelControl27.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl27.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl27.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl27.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl27.Location = New System.Drawing.Point(19, 299)
        Me.LabelControl27.Name = "LabelControl27"
        Me.LabelControl27.Size = New System.Drawing.Size(566, 21)
        Me.LabelControl27.TabIndex = 153
        Me.LabelControl27.Text = "9.  LP Item Number 9"
        '
        'LabelControl28
        '
        Me.LabelControl28.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl28.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl28.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl28.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl28.Location = New System.Drawing.Point(19, 265)
        Me.LabelControl28.Name = "LabelControl28"
        Me.LabelControl28.Size = New System.Drawing.Size(566, 21)
        Me.LabelControl28.TabIndex = 152
        Me.LabelControl28.Text = "8.  LP Item Number 8"
        '
        'txtLPItemNumber7
        '
        Me.txtLPItemNumber7.EditValue = ""
        Me.txtLPItemNumber7.Location = New System.Drawing.Point(591, 228)
        Me.txtLPItemNumber7.MenuManager = Me.BarManager1
        Me.txtLPItemNumber7.Name = "txtLPItemNumber7"
        Me.txtLPItemNumber7.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtLPItemNumber7.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtLPItemNumber7.Properties.Appearance.Options.UseFont = True
        Me.txtLPItemNumber7.Properties.Appearance.Options.UseForeColor = True
        Me.txtLPItemNumber7.Properties.AutoHeight = False
        Me.txtLPItemNumber7.Properties.ReadOnly = True
        Me.txtLPItemNumber7.Size = New System.Drawing.Size(162, 25)
        Me.txtLPItemNumber7.TabIndex = 7
        Me.txtLPItemNumber7.Tag = "lp_item7"
        '
        'LabelControl29
        '
        Me.LabelControl29.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl29.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl29.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl29.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl29.Location = New System.Drawing.Point(19, 231)
        Me.LabelControl29.Name = "LabelControl29"
        Me.LabelControl29.Size = New System.Drawing.Size(566, 21)
        Me.LabelControl29.TabIndex = 150
        Me.LabelControl29.Text = "7.  LP Item Number 7"
        '
        'txtLPItemNumber6
        '
        Me.txtLPItemNumber6.EditValue = ""
        Me.txtLPItemNumber6.Location = New System.Drawing.Point(591, 194)
        Me.txtLPItemNumber6.MenuManager = Me.BarManager1
        Me.txtLPItemNumber6.Name = "txtLPItemNumber6"
        Me.txtLPItemNumber6.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtLPItemNumber6.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtLPItemNumber6.Properties.Appearance.Options.UseFont = True
        Me.txtLPItemNumber6.Properties.Appearance.Options.UseForeColor = True
        Me.txtLPItemNumber6.Properties.AutoHeight = False
        Me.txtLPItemNumber6.Properties.ReadOnly = True
        Me.txtLPItemNumber6.Size = New System.Drawing.Size(162, 25)
        Me.txtLPItemNumber6.TabIndex = 6
        Me.txtLPItemNumber6.Tag = "lp_item6"
        '
        'txtLPItemNumber5
        '
        Me.txtLPItemNumber5.EditValue = ""
        Me.txtLPItemNumber5.Location = New System.Drawing.Point(591, 160)
        Me.txtLPItemNumber5.MenuManager = Me.BarManager1
        Me.txtLPItemNumber5.Name = "txtLPItemNumber5"
        Me.txtLPItemNumber5.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtLPItemNumber5.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtLPItemNumber5.Properties.Appearance.Options.UseFont = True
        Me.txtLPItemNumber5.Properties.Appearance.Options.UseForeColor = True
        Me.txtLPItemNumber5.Properties.AutoHeight = False
        Me.txtLPItemNumber5.Properties.ReadOnly = True
        Me.txtLPItemNumber5.Size = New System.Drawing.Size(162, 25)
        Me.txtLPItemNumber5.TabIndex = 5
        Me.txtLPItemNumber5.Tag = "lp_item5"
        '
        'LabelControl37
        '
        Me.LabelControl37.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl37.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl37.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl37.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl37.Location = New System.Drawing.Point(19, 197)
        Me.LabelControl37.Name = "LabelControl37"
        Me.LabelControl37.Size = New System.Drawing.Size(566, 21)
        Me.LabelControl37.TabIndex = 147
        Me.LabelControl37.Text = "6.  LP Item Number 6"
        '
        'LabelControl38
        '
        Me.LabelControl38.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl38.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl38.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl38.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl38.Location = New System.Drawing.Point(19, 163)
        Me.LabelControl38.Name = "LabelControl38"
        Me.LabelControl38.Size = New System.Drawing.Size(566, 21)
        Me.LabelControl38.TabIndex = 146
        Me.LabelControl38.Text = "5.  LP Item Number 5"
        '
        'txtLPItemNumber4
        '
        Me.txtLPItemNumber4.EditValue = ""
        Me.txtLPItemNumber4.Location = New System.Drawing.Point(591, 126)
        Me.txtLPItemNumber4.MenuManager = Me.BarManager1
        Me.txtLPItemNumber4.Name = "txtLPItemNumber4"
        Me.txtLPItemNumber4.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtLPItemNumber4.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtLPItemNumber4.Properties.Appearance.Options.UseFont = True
        Me.txtLPItemNumber4.Properties.Appearance.Options.UseForeColor = True
        Me.txtLPItemNumber4.Properties.AutoHeight = False
        Me.txtLPItemNumber4.Properties.ReadOnly = True
        Me.txtLPItemNumber4.Size = New System.Drawing.Size(162, 25)
        Me.txtLPItemNumber4.TabIndex = 4
        Me.txtLPItemNumber4.Tag = "lp_item4"
        '
        'txtLPItemNumber3
        '
        Me.txtLPItemNumber3.EditValue = ""
        Me.txtLPItemNumber3.Location = New System.Drawing.Point(591, 92)
        Me.txtLPItemNumber3.MenuManager = Me.BarManager1
        Me.txtLPItemNumber3.Name = "txtLPItemNumber3"
        Me.txtLPItemNumber3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtLPItemNumber3.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtLPItemNumber3.Properties.Appearance.Options.UseFont = True
        Me.txtLPItemNumber3.Properties.Appearance.Options.UseForeColor = True
        Me.txtLPItemNumber3.Properties.AutoHeight = False
        Me.txtLPItemNumber3.Properties.ReadOnly = True
        Me.txtLPItemNumber3.Size = New System.Drawing.Size(162, 25)
        Me.txtLPItemNumber3.TabIndex = 3
        Me.txtLPItemNumber3.Tag = "lp_item3"
        '
        'txtLPItemNumber2
        '
        Me.txtLPItemNumber2.EditValue = ""
        Me.txtLPItemNumber2.Location = New System.Drawing.Point(591, 58)
        Me.txtLPItemNumber2.MenuManager = Me.BarManager1
        Me.txtLPItemNumber2.Name = "txtLPItemNumber2"
        Me.txtLPItemNumber2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtLPItemNumber2.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtLPItemNumber2.Properties.Appearance.Options.UseFont = True
        Me.txtLPItemNumber2.Properties.Appearance.Options.UseForeColor = True
        Me.txtLPItemNumber2.Properties.AutoHeight = False
        Me.txtLPItemNumber2.Properties.ReadOnly = True
        Me.txtLPItemNumber2.Size = New System.Drawing.Size(162, 25)
        Me.txtLPItemNumber2.TabIndex = 2
        Me.txtLPItemNumber2.Tag = "lp_item2"
        '
        'LabelControl34
        '
        Me.LabelControl34.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl34.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl34.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl34.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl34.Location = New System.Drawing.Point(19, 129)
        Me.LabelControl34.Name = "LabelControl34"
        Me.LabelControl34.Size = New System.Drawing.Size(566, 21)
        Me.LabelControl34.TabIndex = 142
        Me.LabelControl34.Text = "4.  LP Item Number 4"
        '
        'LabelControl35
        '
        Me.LabelControl35.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl35.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl35.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl35.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl35.Location = New System.Drawing.Point(19, 95)
        Me.LabelControl35.Name = "LabelControl35"
        Me.LabelControl35.Size = New System.Drawing.Size(566, 21)
        Me.LabelControl35.TabIndex = 141
        Me.LabelControl35.Text = "3.  LP Item Number 3"
        '
        'LabelControl36
        '
        Me.LabelControl36.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl36.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl36.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl36.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl36.Location = New System.Drawing.Point(19, 61)
        Me.LabelControl36.Name = "LabelControl36"
        Me.LabelControl36.Size = New System.Drawing.Size(566, 21)
        Me.LabelControl36.TabIndex = 140
        Me.LabelControl36.Text = "2.  LP Item Number 2"
        '
        'txtLPItemNumber1
        '
        Me.txtLPItemNumber1.EditValue = ""
        Me.txtLPItemNumber1.Location = New System.Drawing.Point(591, 24)
        Me.txtLPItemNumber1.MenuManager = Me.BarManager1
        Me.txtLPItemNumber1.Name = "txtLPItemNumber1"
        Me.txtLPItemNumber1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtLPItemNumber1.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtLPItemNumber1.Properties.Appearance.Options.UseFont = True
        Me.txtLPItemNumber1.Properties.Appearance.Options.UseForeColor = True
        Me.txtLPItemNumber1.Properties.AutoHeight = False
        Me.txtLPItemNumber1.Properties.ReadOnly = True
        Me.txtLPItemNumber1.Size = New System.Drawing.Size(162, 25)
        Me.txtLPItemNumber1.TabIndex = 1
        Me.txtLPItemNumber1.Tag = "lp_item1"
        '
        'LabelControl33
        '
        Me.LabelControl33.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl33.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl33.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl33.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl33.Location = New System.Drawing.Point(19, 27)
        Me.LabelControl33.Name = "LabelControl33"
        Me.LabelControl33.Size = New System.Drawing.Size(566, 21)
        Me.LabelControl33.TabIndex = 138
        Me.LabelControl33.Text = "1.  LP Item Number 1"
        '
        'tab4
        '
        Me.tab4.Controls.Add(Me.txtSpecialPetroleumItemNumber12)
        Me.tab4.Controls.Add(Me.txtSpecialPetroleumItemNumber11)
        Me.tab4.Controls.Add(Me.LabelControl30)
        Me.tab4.Controls.Add(Me.LabelControl31)
        Me.tab4.Controls.Add(Me.txtSpecialPetroleumItemNumber10)
        Me.tab4.Controls.Add(Me.txtSpecialPetroleumItemNumber9)
        Me.tab4.Controls.Add(Me.txtSpecialPetroleumItemNumber8)
        Me.tab4.Controls.Add(Me.LabelControl32)
        Me.tab4.Controls.Add(Me.LabelControl39)
        Me.tab4.Controls.Add(Me.LabelControl40)
        Me.tab4.Controls.Add(Me.txtSpecialPetroleumItemNumber7)
        Me.tab4.Controls.Add(Me.LabelControl41)
        Me.tab4.Controls.Add(Me.txtSpecialPetroleumItemNumber6)
        Me.tab4.Controls.Add(Me.txtSpecialPetroleumItemNumber5)
        Me.tab4.Controls.Add(Me.LabelControl42)
        Me.tab4.Controls.Add(Me.LabelControl43)
        Me.tab4.Controls.Add(Me.txtSpecialPetroleumItemNumber4)
        Me.tab4.Controls.Add(Me.txtSpecialPetroleumItemNumber3)
        Me.tab4.Controls.Add(Me.txtSpecialPetroleumItemNumber2)
        Me.tab4.Controls.Add(Me.LabelControl44)
        Me.tab4.Controls.Add(Me.LabelControl45)
        Me.tab4.Controls.Add(Me.LabelControl46)
        Me.tab4.Controls.Add(Me.txtSpecialPetroleumItemNumber1)
        Me.tab4.Controls.Add(Me.LabelControl47)
        Me.tab4.Name = "tab4"
        Me.tab4.Size = New System.Drawing.Size(781, 449)
        Me.tab4.Text = "Spec Petro"
        '
        'txtSpecialPetroleumItemNumber12
        '
        Me.txtSpecialPetroleumItemNumber12.EditValue = ""
        Me.txtSpecialPetroleumItemNumber12.Location = New System.Drawing.Point(591, 398)
        Me.txtSpecialPetroleumItemNumber12.MenuManager = Me.BarManager1
        Me.txtSpecialPetroleumItemNumber12.Name = "txtSpecialPetroleumItemNumber12"
        Me.txtSpecialPetroleumItemNumber12.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtSpecialPetroleumItemNumber12.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtSpecialPetroleumItemNumber12.Properties.Appearance.Options.UseFont = True
        Me.txtSpecialPetroleumItemNumber12.Properties.Appearance.Options.UseForeColor = True
        Me.txtSpecialPetroleumItemNumber12.Properties.AutoHeight = False
        Me.txtSpecialPetroleumItemNumber12.Properties.ReadOnly = True
        Me.txtSpecialPetroleumItemNumber12.Size = New System.Drawing.Size(162, 25)
        Me.txtSpecialPetroleumItemNumber12.TabIndex = 12
        Me.txtSpecialPetroleumItemNumber12.Tag = "special_petro_item12"
        '
        'txtSpecialPetroleumItemNumber11
        '
        Me.txtSpecialPetroleumItemNumber11.EditValue = ""
        Me.txtSpecialPetroleumItemNumber11.Location = New System.Drawing.Point(591, 364)
        Me.txtSpecialPetroleumItemNumber11.MenuManager = Me.BarManager1
        Me.txtSpecialPetroleumItemNumber11.Name = "txtSpecialPetroleumItemNumber11"
        Me.txtSpecialPetroleumItemNumber11.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtSpecialPetroleumItemNumber11.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtSpecialPetroleumItemNumber11.Properties.Appearance.Options.UseFont = True
        Me.txtSpecialPetroleumItemNumber11.Properties.Appearance.Options.UseForeColor = True
        Me.txtSpecialPetroleumItemNumber11.Properties.AutoHeight = False
        Me.txtSpecialPetroleumItemNumber11.Properties.ReadOnly = True
        Me.txtSpecialPetroleumItemNumber11.Size = New System.Drawing.Size(162, 25)
        Me.txtSpecialPetroleumItemNumber11.TabIndex = 11
        Me.txtSpecialPetroleumItemNumber11.Tag = "special_petro_item11"
        '
        'LabelControl30
        '
        Me.LabelControl30.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl30.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl30.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl30.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl30.Location = New System.Drawing.Point(19, 401)
        Me.LabelControl30.Name = "LabelControl30"
        Me.LabelControl30.Size = New System.Drawing.Size(566, 21)
        Me.LabelControl30.TabIndex = 183
        Me.LabelControl30.Text = "12.  Special Petroleum Item Number 12"
        '
        'LabelControl31
        '
        Me.LabelControl31.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl31.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl31.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl31.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl31.Location = New System.Drawing.Point(19, 367)
        Me.LabelControl31.Name = "LabelControl31"
        Me.LabelControl31.Size = New System.Drawing.Size(566, 21)
        Me.LabelControl31.TabIndex = 182
        Me.LabelControl31.Text = "11.  Special Petroleum Item Number 11"
        '
        'txtSpecialPetroleumItemNumber10
        '
        Me.txtSpecialPetroleumItemNumber10.EditValue = ""
        Me.txtSpecialPetroleumItemNumber10.Location = New System.Drawing.Point(591, 330)
        Me.txtSpecialPetroleumItemNumber10.MenuManager = Me.BarManager1
        Me.txtSpecialPetroleumItemNumber10.Name = "txtSpecialPetroleumItemNumber10"
        Me.txtSpecialPetroleumItemNumber10.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtSpecialPetroleumItemNumber10.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtSpecialPetroleumItemNumber10.Properties.Appearance.Options.UseFont = True
        Me.txtSpecialPetroleumItemNumber10.Properties.Appearance.Options.UseForeColor = True
        Me.txtSpecialPetroleumItemNumber10.Properties.AutoHeight = False
        Me.txtSpecialPetroleumItemNumber10.Properties.ReadOnly = True
        Me.txtSpecialPetroleumItemNumber10.Size = New System.Drawing.Size(162, 25)
        Me.txtSpecialPetroleumItemNumber10.TabIndex = 10
        Me.txtSpecialPetroleumItemNumber10.Tag = "special_petro_item10"
        '
        'txtSpecialPetroleumItemNumber9
        '
        Me.txtSpecialPetroleumItemNumber9.EditValue = ""
        Me.txtSpecialPetroleumItemNumber9.Location = New System.Drawing.Point(591, 296)
        Me.txtSpecialPetroleumItemNumber9.MenuManager = Me.BarManager1
        Me.txtSpecialPetroleumItemNumber9.Name = "txtSpecialPetroleumItemNumber9"
        Me.txtSpecialPetroleumItemNumber9.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtSpecialPetroleumItemNumber9.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtSpecialPetroleumItemNumber9.Properties.Appearance.Options.UseFont = True
        Me.txtSpecialPetroleumItemNumber9.Properties.Appearance.Options.UseForeColor = True
        Me.txtSpecialPetroleumItemNumber9.Properties.AutoHeight = False
        Me.txtSpecialPetroleumItemNumber9.Properties.ReadOnly = True
        Me.txtSpecialPetroleumItemNumber9.Size = New System.Drawing.Size(162, 25)
        Me.txtSpecialPetroleumItemNumber9.TabIndex = 9
        Me.txtSpecialPetroleumItemNumber9.Tag = "special_petro_item9"
        '
        'txtSpecialPetroleumItemNumber8
        '
        Me.txtSpecialPetroleumItemNumber8.EditValue = ""
        Me.txtSpecialPetroleumItemNumber8.Location = New System.Drawing.Point(591, 262)
        Me.txtSpecialPetroleumItemNumber8.MenuManager = Me.BarManager1
        Me.txtSpecialPetroleumItemNumber8.Name = "txtSpecialPetroleumItemNumber8"
        Me.txtSpecialPetroleumItemNumber8.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txtSpecialPetroleumItemNumber8.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtSpecialPetroleumItemNumber8.Properties.Appearance.Options.UseFont = True
        Me.txtSpecialPetroleumItemNumber8.Properties.Appearance.Options.UseForeColor = True
        Me.txtSpecialPetroleumItemNumber8.Properties.AutoHeight = False
        Me.txtSpecialPetroleumItemNumber8.Properties.ReadOnly = True
        Me.txtSpecialPetroleumItemNumber8.Size = New System.Drawing.Size(162, 25)
        Me.txtSpecialPetroleumItemNumber8.TabIndex = 8
        Me.txtSpecialPetroleumItemNumber8.Tag = "special_petro_item8"
        '
        'LabelControl32
        '
        Me.LabelControl32.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl32.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl32.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl32.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl32.Location = New System.Drawing.Point(19, 333)
        Me.LabelControl32.Name = "LabelControl32"
        Me.LabelControl32.Size = New System.Drawing.Size(566, 21)
        Me.LabelControl32.TabIndex = 178
        Me.LabelControl32.Text = "10.  Special Petroleum Item Number 10"
        '
        'LabelControl39
        '
        Me.LabelControl39.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl39.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl39.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl39.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl39.Location = New System.Drawing.Point(19, 299)
        Me.LabelControl39.Name = "LabelControl39"
        Me.LabelControl39.Size = New System.Drawing.Size(566, 21)
        Me.LabelControl39.TabIndex = 177
        Me.LabelControl39.Text = "9.  Special Petroleum Item Number 9"
        '
        'LabelControl40
        '
        Me.LabelControl40.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl40.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl40.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl40.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl40.Location = New System.Drawing.Point(19, 265)
    End Sub

End Class
