Partial Class ChangePSRConfiguration
    Inherits Energy_Trac._Base

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim Tab1Pages As DevExpress.XtraEditors.Controls.EditorButtonCollection = CType(Me.cboPage5_11.Properties, DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit).Buttons
        Tab1Pages.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject2, "", Nothing, Nothing, True)})

        Dim Tab1Pages_Items As DevExpress.XtraEditors.Controls.ComboBoxItemCollection = Me.cboPage5_11.Properties.Items
        Tab1Pages_Items.AddRange(New Object() {"Y", "N"})

        Me.cboPage5_11.Properties.ReadOnly = True
        CType(Me.cboPage5_11.Properties, DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit).TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cboPage5_11.Size = New System.Drawing.Size(47, 24)
        Me.cboPage5_11.TabIndex = 2
        Me.cboPage5_11.Tag = "DevXpress Reports"
        Me.LabelControl50.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl50.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl50.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl50.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl50.Location = New System.Drawing.Point(10, 53)
        Me.LabelControl50.Name = "LabelControl50"
        Me.LabelControl50.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl50.TabIndex = 145
        Me.LabelControl50.Text = "2.  Enable Advanced Reporting"
        Me.txt98.EditValue = "1"
        Me.txt98.Location = New System.Drawing.Point(723, 325)
        Me.txt98.MenuManager = Me.BarManager1
        Me.txt98.Name = "txt98"
        Me.txt98.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txt98.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txt98.Properties.Appearance.Options.UseFont = True
        Me.txt98.Properties.Appearance.Options.UseForeColor = True
        Me.txt98.Properties.AutoHeight = False
        Me.txt98.Properties.Mask.EditMask = "\d{0,1}"
        Me.txt98.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.txt98.Properties.ReadOnly = True
        Me.txt98.Size = New System.Drawing.Size(47, 25)
        Me.txt98.TabIndex = 10
        Me.txt98.Tag = "No_of_Copies_SJ                                                                    "
        Me.txt97.EditValue = "1"
        Me.txt97.Location = New System.Drawing.Point(723, 291)
        Me.txt97.MenuManager = Me.BarManager1
        Me.txt97.Name = "txt97"
        Me.txt97.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txt97.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txt97.Properties.Appearance.Options.UseFont = True
        Me.txt97.Properties.Appearance.Options.UseForeColor = True
        Me.txt97.Properties.AutoHeight = False
        Me.txt97.Properties.Mask.EditMask = "\d{0,1}"
        Me.txt97.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.txt97.Properties.ReadOnly = True
        Me.txt97.Size = New System.Drawing.Size(47, 25)
        Me.txt97.TabIndex = 9
        Me.txt97.Tag = "No_of_Copies_BOL                                                                                    "
        Me.txt96.EditValue = "1"
        Me.txt96.Location = New System.Drawing.Point(723, 257)
        Me.txt96.MenuManager = Me.BarManager1
        Me.txt96.Name = "txt96"
        Me.txt96.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txt96.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txt96.Properties.Appearance.Options.UseFont = True
        Me.txt96.Properties.Appearance.Options.UseForeColor = True
        Me.txt96.Properties.AutoHeight = False
        Me.txt96.Properties.Mask.EditMask = "\d{0,1}"
        Me.txt96.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.txt96.Properties.ReadOnly = True
        Me.txt96.Size = New System.Drawing.Size(47, 25)
        Me.txt96.TabIndex = 8
        Me.txt96.Tag = "No_of_Copies_Transfers                                                                              "
        Me.txt94.EditValue = "1"
        Me.txt94.Location = New System.Drawing.Point(723, 189)
        Me.txt94.MenuManager = Me.BarManager1
        Me.txt94.Name = "txt94"
        Me.txt94.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txt94.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txt94.Properties.Appearance.Options.UseFont = True
        Me.txt94.Properties.Appearance.Options.UseForeColor = True
        Me.txt94.Properties.AutoHeight = False
        Me.txt94.Properties.Mask.EditMask = "\d{0,1}"
        Me.txt94.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.txt94.Properties.ReadOnly = True
        Me.txt94.Size = New System.Drawing.Size(47, 25)
        Me.txt94.TabIndex = 6
        Me.txt94.Tag = "No_of_Copies_LPHosing                                                                               "
        Me.txt95.EditValue = "1"
        Me.txt95.Location = New System.Drawing.Point(723, 223)
        Me.txt95.MenuManager = Me.BarManager1
        Me.txt95.Name = "txt95"
        Me.txt95.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txt95.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txt95.Properties.Appearance.Options.UseFont = True
        Me.txt95.Properties.Appearance.Options.UseForeColor = True
        Me.txt95.Properties.AutoHeight = False
        Me.txt95.Properties.Mask.EditMask = "\d{0,1}"
        Me.txt95.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.txt95.Properties.ReadOnly = True
        Me.txt95.Size = New System.Drawing.Size(47, 25)
        Me.txt95.TabIndex = 7
        Me.txt95.Tag = "No_of_Copies_LPTransfer                                                                             "
        Me.txt92.EditValue = "1"
        Me.txt92.Location = New System.Drawing.Point(723, 121)
        Me.txt92.MenuManager = Me.BarManager1
        Me.txt92.Name = "txt92"
        Me.txt92.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txt92.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txt92.Properties.Appearance.Options.UseFont = True
        Me.txt92.Properties.Appearance.Options.UseForeColor = True
        Me.txt92.Properties.AutoHeight = False
        Me.txt92.Properties.Mask.EditMask = "\d{0,1}"
        Me.txt92.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.txt92.Properties.ReadOnly = True
        Me.txt92.Size = New System.Drawing.Size(47, 25)
        Me.txt92.TabIndex = 4
        Me.txt92.Tag = "No_of_Copies_Payment"
        Me.txt93.EditValue = "1"
        Me.txt93.Location = New System.Drawing.Point(723, 155)
        Me.txt93.MenuManager = Me.BarManager1
        Me.txt93.Name = "txt93"
        Me.txt93.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txt93.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txt93.Properties.Appearance.Options.UseFont = True
        Me.txt93.Properties.Appearance.Options.UseForeColor = True
        Me.txt93.Properties.AutoHeight = False
        Me.txt93.Properties.Mask.EditMask = "\d{0,1}"
        Me.txt93.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.txt93.Properties.ReadOnly = True
        Me.txt93.Size = New System.Drawing.Size(47, 25)
        Me.txt93.TabIndex = 5
        Me.txt93.Tag = "No_of_Copies_VI"
        Me.txt91.EditValue = "1"
        Me.txt91.Location = New System.Drawing.Point(723, 87)
        Me.txt91.MenuManager = Me.BarManager1
        Me.txt91.Name = "txt91"
        Me.txt91.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.txt91.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txt91.Properties.Appearance.Options.UseFont = True
        Me.txt91.Properties.Appearance.Options.UseForeColor = True
        Me.txt91.Properties.AutoHeight = False
        Me.txt91.Properties.Mask.EditMask = "\d{0,1}"
        Me.txt91.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.txt91.Properties.ReadOnly = True
        Me.txt91.Size = New System.Drawing.Size(47, 25)
        Me.txt91.TabIndex = 3
        Me.txt91.Tag = "No_of_Copies_Invoice                                                                                "
        Me.LabelControl96.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl96.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl96.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl96.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl96.Location = New System.Drawing.Point(10, 325)
        Me.LabelControl96.Name = "LabelControl96"
        Me.LabelControl96.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl96.TabIndex = 112
        Me.LabelControl96.Text = "10.  Number of Copies of Sales Journals Report"
        Me.LabelControl101.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl101.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl101.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl101.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl101.Location = New System.Drawing.Point(10, 291)
        Me.LabelControl101.Name = "LabelControl101"
        Me.LabelControl101.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl101.TabIndex = 111
        Me.LabelControl101.Text = "9.  Number of Copies of Bill of Ladings Report"
        Me.LabelControl95.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl95.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl95.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl95.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl95.Location = New System.Drawing.Point(10, 121)
        Me.LabelControl95.Name = "LabelControl95"
        Me.LabelControl95.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl95.TabIndex = 110
        Me.LabelControl95.Text = "4.  Number of Copies of Payments Report"
        Me.LabelControl99.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl99.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl99.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl99.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl99.Location = New System.Drawing.Point(10, 155)
        Me.LabelControl99.Name = "LabelControl99"
        Me.LabelControl99.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl99.TabIndex = 109
        Me.LabelControl99.Text = "5.  Number of Copies of Vehicle Inspection Report"
        Me.LabelControl98.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl98.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl98.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl98.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl98.Location = New System.Drawing.Point(10, 189)
        Me.LabelControl98.Name = "LabelControl98"
        Me.LabelControl98.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl98.TabIndex = 108
        Me.LabelControl98.Text = "6.  Number of Copies of LP Hosing/Piping System Check Report"
        Me.LabelControl97.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl97.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl97.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl97.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl97.Location = New System.Drawing.Point(10, 223)
        Me.LabelControl97.Name = "LabelControl97"
        Me.LabelControl97.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl97.TabIndex = 107
        Me.LabelControl97.Text = "7.  Number of Copies of LP Per Transfer/Daily/Monthly Checklist Report"
        Me.LabelControl103.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl103.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl103.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl103.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl103.Location = New System.Drawing.Point(10, 257)
        Me.LabelControl103.Name = "LabelControl103"
        Me.LabelControl103.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl103.TabIndex = 106
        Me.LabelControl103.Text = "8.  Number of Copies of Transfers/Line Flush Report"
        Me.LabelControl105.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl105.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl105.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl105.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl105.Location = New System.Drawing.Point(10, 87)
        Me.LabelControl105.Name = "LabelControl105"
        Me.LabelControl105.Size = New System.Drawing.Size(640, 21)
        Me.LabelControl105.TabIndex = 82
        Me.LabelControl105.Text = "3.  Number of Copies of Invoice and Delivery Documents Report"
        '
        'ChangePSRConfiguration
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 527)
        Me.Controls.Add(Me.tabChangeTicket)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.KeyPreview = True
        Me.LookAndFeel.SkinName = "Dashboard Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "ChangePSRConfiguration"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Change PSR Configuration"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tabChangeTicket, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabChangeTicket.ResumeLayout(False)
        Me.tab1.ResumeLayout(False)
        CType(Me.ComboBoxEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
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
        Me.tab2.ResumeLayout(False)
        CType(Me.cboPage2_13.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPage2_01.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPage2_11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPage2_10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPage2_09.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPage2_08.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPage2_07.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPage2_06.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPage2_05.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPage2_04.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPage2_03.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPage2_12.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPage2_02.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tab3.ResumeLayout(False)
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
        Me.tab4.ResumeLayout(False)
        CType(Me.txtSpecialPetroleumItemNumber12.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialPetroleumItemNumber11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialPetroleumItemNumber10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialPetroleumItemNumber9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialPetroleumItemNumber8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialPetroleumItemNumber7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialPetroleumItemNumber6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialPetroleumItemNumber5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialPetroleumItemNumber4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialPetroleumItemNumber3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialPetroleumItemNumber2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialPetroleumItemNumber1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tab5.ResumeLayout(False)
        Me.tab5.PerformLayout()
        CType(Me.cboPage5_14.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPage5_13.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPage5_05.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPage5_10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPage5_04.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPage5_08.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPage5_01.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPage5_09.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPage5_07.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPage5_06.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPage5_03.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPage5_02.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tab6.ResumeLayout(False)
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
        Me.tab7.ResumeLayout(False)
        Me.tab7.PerformLayout()
        CType(Me.ComboBoxEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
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
        Me.tab8.ResumeLayout(False)
        Me.tab8.PerformLayout()
        CType(Me.txtPage8_08.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPage8_01.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPage8_02.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPage8_05.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPage8_04.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPage8_03.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPage8_11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPage8_06.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPage8_08.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPage8_10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPage8_09.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPage8_07.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Page9.ResumeLayout(False)
        Me.Page9.PerformLayout()
        CType(Me.cboPage5_12.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPage5_11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt98.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt97.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt96.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt94.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt95.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt92.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt93.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt91.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
