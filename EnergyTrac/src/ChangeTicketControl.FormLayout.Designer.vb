Partial Class ChangeTicketControl
    Inherits Energy_Trac._Base

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()

        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject

        Me.cboPage6_01.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, "", Nothing, Nothing, True)})
        Me.cboPage6_01.Properties.Items.AddRange(New Object() {"Y", _
                                                                "N", _
                                                                "A"})
        Me.cboPage6_01.Properties.ReadOnly = True
        Me.cboPage6_01.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboPage6_01.Size = New System.Drawing.Size(47, 24)
        Me.cboPage6_01.TabIndex = 1
        Me.cboPage6_01.Tag = "Generic_Options"

        Me.LabelControl64.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl64.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl64.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl64.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl64.Location = New System.Drawing.Point(19, 17)
        Me.LabelControl64.Name = "LabelControl64"
        Me.LabelControl64.Size = New System.Drawing.Size(649, 21)
        Me.LabelControl64.TabIndex = 58
        Me.LabelControl64.Text = "1. Use Generic Items (Y=Yes, N=No, A=Always)"

        Me.LabelControl70.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl70.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl70.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl70.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl70.Location = New System.Drawing.Point(19, 227)
        Me.LabelControl70.Name = "LabelControl70"
        Me.LabelControl70.Size = New System.Drawing.Size(649, 21)
        Me.LabelControl70.TabIndex = 64
        Me.LabelControl70.Text = "7. Warn on Customer/Sales Tax Mismatch (Y=Yes, N=No)"

        Me.cboPage6_07.EditValue = "Y"
        Me.cboPage6_07.Location = New System.Drawing.Point(706, 225)
        Me.cboPage6_07.MenuManager = Me.BarManager1
        Me.cboPage6_07.Name = "cboPage6_07"
        Me.cboPage6_07.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage6_07.Properties.Appearance.Options.UseFont = True
        Me.cboPage6_07.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cboPage6_07.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboPage6_07.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject4, "", Nothing, Nothing, True)})
        Me.cboPage6_07.Properties.Items.AddRange(New Object() {"Y", _
                                                                "N"})
        Me.cboPage6_07.Properties.ReadOnly = True
        Me.cboPage6_07.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboPage6_07.Size = New System.Drawing.Size(47, 24)
        Me.cboPage6_07.TabIndex = 65
        Me.cboPage6_07.Tag = "Warn_SalesTax_Mismatch"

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
        Me.Name = "ChangeTicketControl"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Change Ticket Controls"

        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tabChangeTicket, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabChangeTicket.ResumeLayout(False)
        Me.pge1.ResumeLayout(False)
        CType(Me.cboPage1_12.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPage1_11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPage1_10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPage1_09.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPage1_08.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPage1_07.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPage1_06.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPage1_05.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPage1_04.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPage1_03.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPage1_02.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPage1_01.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pge2.ResumeLayout(False)
        CType(Me.cboPage2_12.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPage2_10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPage2_09.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPage2_11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPage2_08.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPage2_07.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPage2_06.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPage2_05.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPage2_04.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPage2_03.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPage2_02.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPage2_01.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pge3.ResumeLayout(False)
        CType(Me.txtPage3_12.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPage3_11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPage3_10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPage3_09.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPage3_04.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPage3_03.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPage3_02.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPage3_08.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPage3_07.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPage3_06.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPage3_05.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPage3_01.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pge4.ResumeLayout(False)
        Me.pge4.PerformLayout()
        CType(Me.MemoEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTerms.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pge5.ResumeLayout(False)
        CType(Me.txtPriceLevel6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPriceLevel5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPriceLevel4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPriceLevel3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPriceLevel2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPriceLevel1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pge6.ResumeLayout(False)
        CType(Me.txtPrepaidFuel5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrepaidFuel4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrepaidFuel3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrepaidFuel2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrepaidFuel1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pge7.ResumeLayout(False)
        CType(Me.cboPage4_12.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPage4_11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPage4_02.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPage4_10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPage4_09.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPage4_08.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPage4_07.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPage4_06.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPage4_05.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPage4_04.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPage4_03.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPage4_01.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pge8.ResumeLayout(False)
        CType(Me.cboPage5_06.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPage5_05.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPage5_04.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPage5_03.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPage5_02.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPage5_01.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pge9.ResumeLayout(False)
        CType(Me.cboPage6_06.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPage6_05.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPage6_04.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPage6_03.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPage6_02.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPage6_01.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPage6_07.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
