Partial Class TestTabButton
    Inherits _Base

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        'LabelControl85
        '
        Me.LabelControl85.Location = New System.Drawing.Point(19, 153)
        Me.LabelControl85.Name = "LabelControl85"
        Me.LabelControl85.Size = New System.Drawing.Size(418, 21)
        Me.LabelControl85.TabIndex = 177
        Me.LabelControl85.Text = "5.  Server IP or server name (\\server or \\#.#.#.#)"
        '
        'LabelControl86
        '
        Me.LabelControl86.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl86.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl86.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl86.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl86.Location = New System.Drawing.Point(19, 119)
        Me.LabelControl86.Name = "LabelControl86"
        Me.LabelControl86.Size = New System.Drawing.Size(418, 21)
        Me.LabelControl86.TabIndex = 176
        Me.LabelControl86.Text = "4.  Drive letter (Single letter and colon, ex. S:)"
        '
        'LabelControl87
        '
        Me.LabelControl87.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl87.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl87.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl87.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl87.Location = New System.Drawing.Point(19, 85)
        Me.LabelControl87.Name = "LabelControl87"
        Me.LabelControl87.Size = New System.Drawing.Size(418, 21)
        Me.LabelControl87.TabIndex = 175
        Me.LabelControl87.Text = "3.  User password"
        '
        'LabelControl88
        '
        Me.LabelControl88.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl88.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl88.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl88.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl88.Location = New System.Drawing.Point(19, 51)
        Me.LabelControl88.Name = "LabelControl88"
        Me.LabelControl88.Size = New System.Drawing.Size(418, 21)
        Me.LabelControl88.TabIndex = 174
        Me.LabelControl88.Text = "2.  User name"
        '
        'LabelControl89
        '
        Me.LabelControl89.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.LabelControl89.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl89.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl89.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl89.Location = New System.Drawing.Point(19, 17)
        Me.LabelControl89.Name = "LabelControl89"
        Me.LabelControl89.Size = New System.Drawing.Size(418, 21)
        Me.LabelControl89.TabIndex = 173
        Me.LabelControl89.Text = "1.  Do you want to use the built-in driver mapping?"
        '
        'TestTabButton
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 527)
        Me.Controls.Add(Me.tabChangeTicket)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.LookAndFeel.SkinName = "Dashboard Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "TestTabButton"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Test Tabs and Buttons"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tabChangeTicket, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabChangeTicket.ResumeLayout(False)
        Me.pge1.ResumeLayout(False)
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
        Me.pge2.ResumeLayout(False)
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
        Me.pge3.ResumeLayout(False)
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
        Me.pge4.ResumeLayout(False)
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
        Me.pge5.ResumeLayout(False)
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
        Me.pge6.ResumeLayout(False)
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
        Me.pge7.ResumeLayout(False)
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
        Me.pge8.ResumeLayout(False)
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
        Me.ResumeLayout(False)

    End Sub
End Class
