Partial Class TestScroll
    Inherits _Base

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.radOkDefect09.Size = New System.Drawing.Size(108, 25)
        Me.radOkDefect09.TabIndex = 122
        Me.lblLabel15.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.lblLabel15.Location = New System.Drawing.Point(26, 857)
        Me.lblLabel15.Name = "lblLabel15"
        Me.lblLabel15.Size = New System.Drawing.Size(476, 18)
        Me.lblLabel15.TabIndex = 121
        Me.lblLabel15.Text = "Manual stop valves (ESV-Emergency Shutoff Valves) that will not actuate"
        Me.radOkDefect15.Location = New System.Drawing.Point(640, 857)
        Me.radOkDefect15.MenuManager = Me.BarManager1
        Me.radOkDefect15.Name = "radOkDefect15"
        Me.radOkDefect15.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.radOkDefect15.Properties.Appearance.Options.UseBackColor = True
        Me.radOkDefect15.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.radOkDefect15.Properties.Columns = 2
        Me.radOkDefect15.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Ok"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Defect")})
        Me.radOkDefect15.Size = New System.Drawing.Size(108, 25)
        Me.radOkDefect15.TabIndex = 120
        Me.lblLabel14.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.lblLabel14.Location = New System.Drawing.Point(26, 812)
        Me.lblLabel14.Name = "lblLabel14"
        Me.lblLabel14.Size = New System.Drawing.Size(415, 18)
        Me.lblLabel14.TabIndex = 119
        Me.lblLabel14.Text = "Stainless steel flexible connectors with damaged reinforced braid"
        Me.radOkDefect14.Location = New System.Drawing.Point(640, 812)
        Me.radOkDefect14.MenuManager = Me.BarManager1
        Me.radOkDefect14.Name = "radOkDefect14"
        Me.radOkDefect14.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.radOkDefect14.Properties.Appearance.Options.UseBackColor = True
        Me.radOkDefect14.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.radOkDefect14.Properties.Columns = 2
        Me.radOkDefect14.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Ok"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Defect")})
        Me.radOkDefect14.Size = New System.Drawing.Size(108, 25)
        Me.radOkDefect14.TabIndex = 118
        Me.lblLabel13.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.lblLabel13.Location = New System.Drawing.Point(26, 767)
        Me.lblLabel13.Name = "lblLabel13"
        Me.lblLabel13.Size = New System.Drawing.Size(571, 18)
        Me.lblLabel13.TabIndex = 117
        Me.lblLabel13.Text = "Rubber hose flexible connectors with any condition as outlined above for hose ass" & _
            "emlies"
        Me.radOkDefect13.Location = New System.Drawing.Point(640, 767)
        Me.radOkDefect13.MenuManager = Me.BarManager1
        Me.radOkDefect13.Name = "radOkDefect13"
        Me.radOkDefect13.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.radOkDefect13.Properties.Appearance.Options.UseBackColor = True
        Me.radOkDefect13.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.radOkDefect13.Properties.Columns = 2
        Me.radOkDefect13.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Ok"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Defect")})
        Me.radOkDefect13.Size = New System.Drawing.Size(108, 25)
        Me.radOkDefect13.TabIndex = 116
        Me.lblLabel12.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.lblLabel12.Location = New System.Drawing.Point(26, 722)
        Me.lblLabel12.Name = "lblLabel12"
        Me.lblLabel12.Size = New System.Drawing.Size(270, 18)
        Me.lblLabel12.TabIndex = 115
        Me.lblLabel12.Text = "Bolts loose, missing, or severely corroded"
        Me.radOkDefect12.Location = New System.Drawing.Point(640, 722)
        Me.radOkDefect12.MenuManager = Me.BarManager1
        Me.radOkDefect12.Name = "radOkDefect12"
        Me.radOkDefect12.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.radOkDefect12.Properties.Appearance.Options.UseBackColor = True
        Me.radOkDefect12.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.radOkDefect12.Properties.Columns = 2
        Me.radOkDefect12.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Ok"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Defect")})
        Me.radOkDefect12.Size = New System.Drawing.Size(108, 25)
        Me.radOkDefect12.TabIndex = 114
        Me.lblLabel11.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.lblLabel11.Location = New System.Drawing.Point(26, 677)
        Me.lblLabel11.Name = "lblLabel11"
        Me.lblLabel11.Size = New System.Drawing.Size(604, 18)
        Me.lblLabel11.TabIndex = 113
        Me.lblLabel11.Text = "Any external leak indentifiable without the use of instruments (Value, seal, conn" & _
            "ection failure)"
        Me.radOkDefect11.Location = New System.Drawing.Point(640, 677)
        Me.radOkDefect11.MenuManager = Me.BarManager1
        Me.radOkDefect11.Name = "radOkDefect11"
        Me.radOkDefect11.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.radOkDefect11.Properties.Appearance.Options.UseBackColor = True
        Me.radOkDefect11.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.radOkDefect11.Properties.Columns = 2
        Me.radOkDefect11.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Ok"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Defect")})
        Me.radOkDefect11.Size = New System.Drawing.Size(108, 25)
        Me.radOkDefect11.TabIndex = 112
        Me.lblLabel10.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.lblLabel10.Location = New System.Drawing.Point(26, 632)
        Me.lblLabel10.Name = "lblLabel10"
        Me.lblLabel10.Size = New System.Drawing.Size(271, 18)
        Me.lblLabel10.TabIndex = 111
        Me.lblLabel10.Text = "Piping or joints that are severely corroded"
        Me.radOkDefect10.Location = New System.Drawing.Point(640, 632)
        Me.radOkDefect10.MenuManager = Me.BarManager1
        Me.radOkDefect10.Name = "radOkDefect10"
        Me.radOkDefect10.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.radOkDefect10.Properties.Appearance.Options.UseBackColor = True
        Me.radOkDefect10.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.radOkDefect10.Properties.Columns = 2
        Me.radOkDefect10.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Ok"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Defect")})
        Me.radOkDefect10.Size = New System.Drawing.Size(108, 25)
        Me.radOkDefect10.TabIndex = 110
        Me.lblLabel07.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.lblLabel07.Location = New System.Drawing.Point(26, 504)
        Me.lblLabel07.Name = "lblLabel07"
        Me.lblLabel07.Size = New System.Drawing.Size(583, 18)
        Me.lblLabel07.TabIndex = 93
        Me.lblLabel07.Text = "Loose, severely corroded or missing bolts or fastening on bolted hose coupling as" & _
            "semblies"
        Me.radOkDefect07.Location = New System.Drawing.Point(640, 504)
        Me.radOkDefect07.MenuManager = Me.BarManager1
        Me.radOkDefect07.Name = "radOkDefect07"
        Me.radOkDefect07.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.radOkDefect07.Properties.Appearance.Options.UseBackColor = True
        Me.radOkDefect07.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.radOkDefect07.Properties.Columns = 2
        Me.radOkDefect07.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Ok"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Defect")})
        Me.radOkDefect07.Size = New System.Drawing.Size(108, 25)
        Me.radOkDefect07.TabIndex = 92
        Me.lblLabel06.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.lblLabel06.Location = New System.Drawing.Point(26, 462)
        Me.lblLabel06.Name = "lblLabel06"
        Me.lblLabel06.Size = New System.Drawing.Size(349, 18)
        Me.lblLabel06.TabIndex = 91
        Me.lblLabel06.Text = "Damaged, slipping or excessively worn hose couplings"
        Me.radOkDefect06.Location = New System.Drawing.Point(640, 462)
        Me.radOkDefect06.MenuManager = Me.BarManager1
        Me.radOkDefect06.Name = "radOkDefect06"
        Me.radOkDefect06.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.radOkDefect06.Properties.Appearance.Options.UseBackColor = True
        Me.radOkDefect06.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.radOkDefect06.Properties.Columns = 2
        Me.radOkDefect06.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Ok"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Defect")})
        Me.radOkDefect06.Size = New System.Drawing.Size(108, 25)
        Me.radOkDefect06.TabIndex = 90
        Me.grdItemlist.Location = New System.Drawing.Point(0, 65)
        Me.grdItemlist.MainView = Me.grvItemlist
        Me.grdItemlist.MenuManager = Me.BarManager1
        Me.grdItemlist.Name = "grdItemlist"
        Me.grdItemlist.Size = New System.Drawing.Size(784, 337)
        Me.grdItemlist.TabIndex = 299
        Me.grdItemlist.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grvItemlist})
        Me.grvItemlist.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3})
        Me.grvItemlist.GridControl = Me.grdItemlist
        Me.grvItemlist.Name = "grvItemlist"
        Me.GridColumn1.FieldName = "chrLabel"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.OptionsColumn.ShowCaption = False
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn2.FieldName = "chrValue"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.OptionsColumn.ShowCaption = False
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        Me.GridColumn3.FieldName = "intKey"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowEdit = False
        Me.GridColumn3.OptionsColumn.ShowCaption = False
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 2
        Me.FlowLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FlowLayoutPanel1.AutoSize = True
        Me.FlowLayoutPanel1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.FlowLayoutPanel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FlowLayoutPanel1.Controls.Add(Me.Button2)
        Me.FlowLayoutPanel1.Controls.Add(Me.SimpleButton1)
        Me.FlowLayoutPanel1.Controls.Add(Me.Button1)
        Me.FlowLayoutPanel1.FlowDirection = System.Windows.Forms.FlowDirection.RightToLeft
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(314, 473)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(433, 31)
        Me.FlowLayoutPanel1.TabIndex = 304
        Me.Button2.AutoSize = True
        Me.Button2.Location = New System.Drawing.Point(208, 3)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(220, 23)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "fdhjhdfjhdsfjhjdskfsdfhsgeyrwegrfhdsfhsf"
        Me.Button2.UseVisualStyleBackColor = True
        Me.SimpleButton1.AutoWidthInLayoutControl = True
        Me.SimpleButton1.Location = New System.Drawing.Point(127, 3)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(75, 23)
        Me.SimpleButton1.TabIndex = 2
        Me.SimpleButton1.Text = "trtyrtyrytrytrytrytryt"
        Me.Button1.AutoSize = True
        Me.Button1.Location = New System.Drawing.Point(3, 3)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(118, 23)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "ghgdshskjhfkjhdsfkjh"
        Me.Button1.UseVisualStyleBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 527)
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.Controls.Add(Me.grdItemlist)
        Me.Controls.Add(Me.XtraScrollableControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.LookAndFeel.SkinName = "Dashboard Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "TestScroll"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Test Scroll"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraScrollableControl1.ResumeLayout(False)
        Me.XtraScrollableControl1.PerformLayout()
        CType(Me.cboPage8_01.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPage8_04.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPage8_03.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPage8_02.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPage8_10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPage8_05.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPage8_07.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPage8_09.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPage8_08.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPage8_06.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPage7_07.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPage7_06.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPage7_02.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPage7_01.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPage7_11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPage7_10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPage7_09.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPage7_08.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPage7_05.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPage7_04.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPage7_03.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPage6_03.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPage6_10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPage6_05.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPage6_04.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPage6_09.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPage6_08.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPage6_02.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPage6_07.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPage6_06.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPage6_01.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPage5_05.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPage5_11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPage5_04.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPage5_09.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPage5_08.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPage5_01.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPage5_10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPage5_07.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPage5_06.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPage5_03.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPage5_02.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLPItemNumber12.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLPItemNumber11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLPItemNumber10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLPItemNumber9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLPItemNumber8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLPItemNumber7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLPItemNumber6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLPItemNumber5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLPItemNumber4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLPItemNumber3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLPItemNumber2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLPItemNumber1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPage1_11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPage1_09.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPage1_08.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPage1_07.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPage1_06.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPage1_05.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPage1_01.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPage1_04.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPage1_10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPage1_03.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPage1_12.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPage1_02.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.radOkDefect18.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.radOkDefect17.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.radOkDefect16.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.radOkDefect22.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.radOkDefect21.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.radOkDefect20.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.radOkDefect19.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.radOkDefect08.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.radOkDefect09.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.radOkDefect15.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.radOkDefect14.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.radOkDefect13.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.radOkDefect12.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.radOkDefect11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.radOkDefect10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.radOkDefect07.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.radOkDefect06.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdItemlist, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grvItemlist, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.FlowLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
