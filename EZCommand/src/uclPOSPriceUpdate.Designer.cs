namespace EZCommand
{
    partial class uclPOSPriceUpdate
    {
        private System.ComponentModel.IContainer components = null;

        protected override void Dispose(bool disposing)
        {
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        private void InitializeComponent()
        {
            this.components = new System.ComponentModel.Container();
            System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle1 = new System.Windows.Forms.DataGridViewCellStyle();
            System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle2 = new System.Windows.Forms.DataGridViewCellStyle();
            System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle3 = new System.Windows.Forms.DataGridViewCellStyle();
            System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(uclPOSPriceUpdate));
            this.btnPOSPUCancel = new System.Windows.Forms.Button();
            this.dgdPOSPU = new System.Windows.Forms.DataGridView();
            this.colPricePerUnit = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.colProductNumber = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.colProductName = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.colCalibrationName = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.colCalibrationType = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.btnPOSPUApplyToLCR = new System.Windows.Forms.Button();
            this.ttpPOSPriceUpdate = new System.Windows.Forms.ToolTip(this.components);
            this.cboRegCSCalibrationType = new C1.Win.C1List.C1Combo();
            ((System.ComponentModel.ISupportInitialize)(this.dgdPOSPU)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.cboRegCSCalibrationType)).BeginInit();
            this.SuspendLayout();
            // 
            // btnPOSPUCancel
            // 
            this.btnPOSPUCancel.Location = new System.Drawing.Point(592, 417);
            this.btnPOSPUCancel.Name = "btnPOSPUCancel";
            this.btnPOSPUCancel.Size = new System.Drawing.Size(84, 23);
            this.btnPOSPUCancel.TabIndex = 1;
            this.btnPOSPUCancel.Text = "Restore";
            this.btnPOSPUCancel.UseVisualStyleBackColor = true;
            this.btnPOSPUCancel.Click += new System.EventHandler(this.btnPOSPUCancel_Click);
            // 
            // dgdPOSPU
            // 
            this.dgdPOSPU.AllowUserToAddRows = false;
            this.dgdPOSPU.AllowUserToDeleteRows = false;
            this.dgdPOSPU.AllowUserToResizeColumns = false;
            this.dgdPOSPU.AllowUserToResizeRows = false;
            dataGridViewCellStyle1.BackColor = System.Drawing.Color.Aqua;
            this.dgdPOSPU.AlternatingRowsDefaultCellStyle = dataGridViewCellStyle1;
            dataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter;
            dataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control;
            dataGridViewCellStyle2.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            dataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText;
            dataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight;
            dataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText;
            dataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.True;
            this.dgdPOSPU.ColumnHeadersDefaultCellStyle = dataGridViewCellStyle2;
            this.dgdPOSPU.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            this.dgdPOSPU.Columns.AddRange(new System.Windows.Forms.DataGridViewColumn[] {
            this.colPricePerUnit,
            this.colProductNumber,
            this.colProductName,
            this.colCalibrationName,
            this.colCalibrationType});
            dataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft;
            dataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window;
            dataGridViewCellStyle3.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            dataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText;
            dataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight;
            dataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText;
            dataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.False;
            this.dgdPOSPU.DefaultCellStyle = dataGridViewCellStyle3;
            this.dgdPOSPU.Location = new System.Drawing.Point(88, 6);
            this.dgdPOSPU.MultiSelect = false;
            this.dgdPOSPU.Name = "dgdPOSPU";
            this.dgdPOSPU.RowHeadersVisible = false;
            this.dgdPOSPU.ScrollBars = System.Windows.Forms.ScrollBars.Vertical;
            this.dgdPOSPU.Size = new System.Drawing.Size(592, 386);
            this.dgdPOSPU.TabIndex = 0;
            // 
            // colPricePerUnit
            // 
            this.colPricePerUnit.DividerWidth = 5;
            this.colPricePerUnit.HeaderText = "Price/Unit";
            this.colPricePerUnit.MaxInputLength = 8;
            this.colPricePerUnit.Name = "colPricePerUnit";
            this.colPricePerUnit.Resizable = System.Windows.Forms.DataGridViewTriState.False;
            this.colPricePerUnit.Width = 75;
            // 
            // colProductNumber
            // 
            this.colProductNumber.HeaderText = "Product Number";
            this.colProductNumber.MaxInputLength = 2;
            this.colProductNumber.Name = "colProductNumber";
            this.colProductNumber.ReadOnly = true;
            this.colProductNumber.Resizable = System.Windows.Forms.DataGridViewTriState.False;
            this.colProductNumber.Width = 50;
            // 
            // colProductName
            // 
            this.colProductName.HeaderText = "Product Name";
            this.colProductName.Name = "colProductName";
            this.colProductName.ReadOnly = true;
            this.colProductName.Resizable = System.Windows.Forms.DataGridViewTriState.False;
            this.colProductName.Width = 165;
            // 
            // colCalibrationName
            // 
            this.colCalibrationName.HeaderText = "Calibration Name";
            this.colCalibrationName.Name = "colCalibrationName";
            this.colCalibrationName.ReadOnly = true;
            this.colCalibrationName.Resizable = System.Windows.Forms.DataGridViewTriState.False;
            this.colCalibrationName.Width = 165;
            // 
            // colCalibrationType
            // 
            this.colCalibrationType.HeaderText = "Calibration Type";
            this.colCalibrationType.Name = "colCalibrationType";
            this.colCalibrationType.ReadOnly = true;
            this.colCalibrationType.Resizable = System.Windows.Forms.DataGridViewTriState.False;
            this.colCalibrationType.Width = 115;
            // 
            // btnPOSPUApplyToLCR
            // 
            this.btnPOSPUApplyToLCR.Location = new System.Drawing.Point(682, 417);
            this.btnPOSPUApplyToLCR.Name = "btnPOSPUApplyToLCR";
            this.btnPOSPUApplyToLCR.Size = new System.Drawing.Size(84, 23);
            this.btnPOSPUApplyToLCR.TabIndex = 2;
            this.btnPOSPUApplyToLCR.Text = "Apply To LCR";
            this.ttpPOSPriceUpdate.SetToolTip(this.btnPOSPUApplyToLCR, "Save field values on this window to LCR");
            this.btnPOSPUApplyToLCR.UseVisualStyleBackColor = true;
            this.btnPOSPUApplyToLCR.Click += new System.EventHandler(this.btnPOSPUApplyToLCR_Click);
            // 
            // cboRegCSCalibrationType
            // 
            this.cboRegCSCalibrationType.AccessibleName = "Calibration Type";
            this.cboRegCSCalibrationType.AddItemSeparator = ';';
            this.cboRegCSCalibrationType.AllowColMove = false;
            this.cboRegCSCalibrationType.AllowSort = false;
            this.cboRegCSCalibrationType.AlternatingRows = true;
            this.cboRegCSCalibrationType.AutoSize = false;
            this.cboRegCSCalibrationType.Caption = "";
            this.cboRegCSCalibrationType.CaptionHeight = 17;
            this.cboRegCSCalibrationType.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal;
            this.cboRegCSCalibrationType.ColumnCaptionHeight = 17;
            this.cboRegCSCalibrationType.ColumnFooterHeight = 17;
            this.cboRegCSCalibrationType.ColumnHeaders = false;
            this.cboRegCSCalibrationType.ComboStyle = C1.Win.C1List.ComboStyleEnum.DropdownList;
            this.cboRegCSCalibrationType.ContentHeight = 16;
            this.cboRegCSCalibrationType.DataMode = C1.Win.C1List.DataModeEnum.AddItem;
            this.cboRegCSCalibrationType.DeadAreaBackColor = System.Drawing.Color.Empty;
            this.cboRegCSCalibrationType.DefColWidth = 20;
            this.cboRegCSCalibrationType.EditorBackColor = System.Drawing.SystemColors.Window;
            this.cboRegCSCalibrationType.EditorFont = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.cboRegCSCalibrationType.EditorForeColor = System.Drawing.SystemColors.WindowText;
            this.cboRegCSCalibrationType.EditorHeight = 16;
            this.cboRegCSCalibrationType.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.cboRegCSCalibrationType.Images.Add(((System.Drawing.Image)(resources.GetObject("cboRegCSCalibrationType.Images"))));
            this.cboRegCSCalibrationType.ItemHeight = 15;
            this.cboRegCSCalibrationType.Location = new System.Drawing.Point(283, 416);
            this.cboRegCSCalibrationType.MatchEntryTimeout = ((long)(2000));
            this.cboRegCSCalibrationType.MaxDropDownItems = ((short)(20));
            this.cboRegCSCalibrationType.MaxLength = 32767;
            this.cboRegCSCalibrationType.MouseCursor = System.Windows.Forms.Cursors.Default;
            this.cboRegCSCalibrationType.Name = "cboRegCSCalibrationType";
            this.cboRegCSCalibrationType.RowSubDividerColor = System.Drawing.Color.DarkGray;
            this.cboRegCSCalibrationType.Size = new System.Drawing.Size(103, 22);
            this.cboRegCSCalibrationType.TabIndex = 5;
            this.cboRegCSCalibrationType.Visible = false;
            this.cboRegCSCalibrationType.PropBag = resources.GetString("cboRegCSCalibrationType.PropBag");
            // 
            // uclPOSPriceUpdate
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.Controls.Add(this.cboRegCSCalibrationType);
            this.Controls.Add(this.btnPOSPUApplyToLCR);
            this.Controls.Add(this.btnPOSPUCancel);
            this.Controls.Add(this.dgdPOSPU);
            this.Name = "uclPOSPriceUpdate";
            this.Size = new System.Drawing.Size(769, 443);
            ((System.ComponentModel.ISupportInitialize)(this.dgdPOSPU)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.cboRegCSCalibrationType)).EndInit();
            this.ResumeLayout(false);
        }

        private System.Windows.Forms.Button btnPOSPUCancel;
        private System.Windows.Forms.DataGridView dgdPOSPU;
        private System.Windows.Forms.Button btnPOSPUApplyToLCR;
        private System.Windows.Forms.ToolTip ttpPOSPriceUpdate;
        private C1.Win.C1List.C1Combo cboRegCSCalibrationType;
        private System.Windows.Forms.DataGridViewTextBoxColumn colPricePerUnit;
        private System.Windows.Forms.DataGridViewTextBoxColumn colProductNumber;
        private System.Windows.Forms.DataGridViewTextBoxColumn colProductName;
        private System.Windows.Forms.DataGridViewTextBoxColumn colCalibrationName;
        private System.Windows.Forms.DataGridViewTextBoxColumn colCalibrationType;
    }
}
