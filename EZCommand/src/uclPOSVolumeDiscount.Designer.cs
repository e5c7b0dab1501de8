namespace EZCommand
{
    partial class uclPOSVolumeDiscount
    {
        private System.ComponentModel.IContainer components;
        private System.Windows.Forms.Button btnPOSVolCancel;
        private System.Windows.Forms.TextBox txtPOSVolVolumeDiscountName;
        private System.Windows.Forms.Label lblPOSVolVolumeDiscountName;
        private System.Windows.Forms.Label lblPOSVolVolumeDiscountNumber;
        private C1.Win.C1List.C1Combo cboPOSVolVolumeDiscountNumber;
        private System.Windows.Forms.Label lblPOSVolVolumeDiscountApply;
        private System.Windows.Forms.Button btnPOSVolApplyToLCR;
        private C1.Win.C1List.C1Combo cboPOSVolVolumeDiscountApply;
        private System.Windows.Forms.Label lblInterval2;
        private System.Windows.Forms.Label lblInterval1;
        private System.Windows.Forms.Label lblInterval10;
        private System.Windows.Forms.Label label1;
        private System.Windows.Forms.Label label2;
        private System.Windows.Forms.Label label3;
        private System.Windows.Forms.Label label4;
        private System.Windows.Forms.TextBox txtPOSVolVolumeDiscountPerUnit2;
        private System.Windows.Forms.TextBox txtPOSVolVolumeDiscountPerUnit1;
        private System.Windows.Forms.TextBox txtPOSVolVolumeDiscountPercent2;
        private System.Windows.Forms.TextBox txtPOSVolVolumeDiscountPercent1;
        private System.Windows.Forms.TextBox txtPOSVolVolumeDiscountAmount2;
        private System.Windows.Forms.TextBox txtPOSVolVolumeDiscountAmount1;
        private System.Windows.Forms.TextBox txtPOSVolVolumeDiscountAmount0;
        private System.Windows.Forms.TextBox txtPOSVolVolumeDiscountPercent0;
        private System.Windows.Forms.TextBox txtPOSVolVolumeDiscountPerUnit0;
        private System.Windows.Forms.ToolTip ttpPOSVolumeDiscount;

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
            System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(uclPOSVolumeDiscount));
            this.btnPOSVolCancel = new System.Windows.Forms.Button();
            this.txtPOSVolVolumeDiscountName = new System.Windows.Forms.TextBox();
            this.lblPOSVolVolumeDiscountName = new System.Windows.Forms.Label();
            this.lblPOSVolVolumeDiscountNumber = new System.Windows.Forms.Label();
            this.cboPOSVolVolumeDiscountNumber = new C1.Win.C1List.C1Combo();
            this.lblPOSVolVolumeDiscountApply = new System.Windows.Forms.Label();
            this.btnPOSVolApplyToLCR = new System.Windows.Forms.Button();
            this.lblInterval2 = new System.Windows.Forms.Label();
            this.lblInterval1 = new System.Windows.Forms.Label();
            this.lblInterval10 = new System.Windows.Forms.Label();
            this.label1 = new System.Windows.Forms.Label();
            this.label2 = new System.Windows.Forms.Label();
            this.label3 = new System.Windows.Forms.Label();
            this.label4 = new System.Windows.Forms.Label();
            this.txtPOSVolVolumeDiscountPerUnit2 = new System.Windows.Forms.TextBox();
            this.txtPOSVolVolumeDiscountPerUnit1 = new System.Windows.Forms.TextBox();
            this.txtPOSVolVolumeDiscountPercent2 = new System.Windows.Forms.TextBox();
            this.txtPOSVolVolumeDiscountPercent1 = new System.Windows.Forms.TextBox();
            this.txtPOSVolVolumeDiscountAmount2 = new System.Windows.Forms.TextBox();
            this.txtPOSVolVolumeDiscountAmount1 = new System.Windows.Forms.TextBox();
            this.txtPOSVolVolumeDiscountAmount0 = new System.Windows.Forms.TextBox();
            this.txtPOSVolVolumeDiscountPercent0 = new System.Windows.Forms.TextBox();
            this.txtPOSVolVolumeDiscountPerUnit0 = new System.Windows.Forms.TextBox();
            this.ttpPOSVolumeDiscount = new System.Windows.Forms.ToolTip(this.components);
            this.cboPOSVolVolumeDiscountApply = new C1.Win.C1List.C1Combo();
            ((System.ComponentModel.ISupportInitialize)(this.cboPOSVolVolumeDiscountNumber)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.cboPOSVolVolumeDiscountApply)).BeginInit();
            this.SuspendLayout();
            // 
            // btnPOSVolCancel
            // 
            this.btnPOSVolCancel.Location = new System.Drawing.Point(592, 417);
            this.btnPOSVolCancel.Name = "btnPOSVolCancel";
            this.btnPOSVolCancel.Size = new System.Drawing.Size(84, 23);
            this.btnPOSVolCancel.TabIndex = 12;
            this.btnPOSVolCancel.Text = "Restore";
            this.btnPOSVolCancel.UseVisualStyleBackColor = true;
            this.btnPOSVolCancel.Click += new System.EventHandler(this.btnPOSVolCancel_Click);
            // 
            // txtPOSVolVolumeDiscountName
            // 
            this.txtPOSVolVolumeDiscountName.AccessibleName = "Volume Discount Name";
            this.txtPOSVolVolumeDiscountName.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtPOSVolVolumeDiscountName.Location = new System.Drawing.Point(288, 43);
            this.txtPOSVolVolumeDiscountName.Name = "txtPOSVolVolumeDiscountName";
            this.txtPOSVolVolumeDiscountName.Size = new System.Drawing.Size(191, 20);
            this.txtPOSVolVolumeDiscountName.TabIndex = 1;
            // 
            // lblPOSVolVolumeDiscountName
            // 
            this.lblPOSVolVolumeDiscountName.AutoSize = true;
            this.lblPOSVolVolumeDiscountName.Location = new System.Drawing.Point(165, 46);
            this.lblPOSVolVolumeDiscountName.Name = "lblPOSVolVolumeDiscountName";
            this.lblPOSVolVolumeDiscountName.Size = new System.Drawing.Size(121, 13);
            this.lblPOSVolVolumeDiscountName.TabIndex = 32;
            this.lblPOSVolVolumeDiscountName.Text = "Volume Discount Name:";
            // 
            // lblPOSVolVolumeDiscountNumber
            // 
            this.lblPOSVolVolumeDiscountNumber.AllowDrop = true;
            this.lblPOSVolVolumeDiscountNumber.AutoSize = true;
            this.lblPOSVolVolumeDiscountNumber.Location = new System.Drawing.Point(156, 19);
            this.lblPOSVolVolumeDiscountNumber.Name = "lblPOSVolVolumeDiscountNumber";
            this.lblPOSVolVolumeDiscountNumber.Size = new System.Drawing.Size(130, 13);
            this.lblPOSVolVolumeDiscountNumber.TabIndex = 30;
            this.lblPOSVolVolumeDiscountNumber.Text = "Volume Discount Number:";
            // 
            // cboPOSVolVolumeDiscountNumber
            // 
            this.cboPOSVolVolumeDiscountNumber.AccessibleName = "Volume Discount Number";
            this.cboPOSVolVolumeDiscountNumber.AddItemSeparator = ';';
            this.cboPOSVolVolumeDiscountNumber.AlternatingRows = true;
            this.cboPOSVolVolumeDiscountNumber.AutoSize = false;
            this.cboPOSVolVolumeDiscountNumber.Caption = "";
            this.cboPOSVolVolumeDiscountNumber.CaptionHeight = 17;
            this.cboPOSVolVolumeDiscountNumber.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal;
            this.cboPOSVolVolumeDiscountNumber.ColumnCaptionHeight = 17;
            this.cboPOSVolVolumeDiscountNumber.ColumnFooterHeight = 17;
            this.cboPOSVolVolumeDiscountNumber.ColumnHeaders = false;
            this.cboPOSVolVolumeDiscountNumber.ComboStyle = C1.Win.C1List.ComboStyleEnum.DropdownList;
            this.cboPOSVolVolumeDiscountNumber.ContentHeight = 15;
            this.cboPOSVolVolumeDiscountNumber.DataMode = C1.Win.C1List.DataModeEnum.AddItem;
            this.cboPOSVolVolumeDiscountNumber.DeadAreaBackColor = System.Drawing.Color.Empty;
            this.cboPOSVolVolumeDiscountNumber.DefColWidth = 20;
            this.cboPOSVolVolumeDiscountNumber.EditorBackColor = System.Drawing.SystemColors.Window;
            this.cboPOSVolVolumeDiscountNumber.EditorFont = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.cboPOSVolVolumeDiscountNumber.EditorForeColor = System.Drawing.SystemColors.WindowText;
            this.cboPOSVolVolumeDiscountNumber.EditorHeight = 15;
            this.cboPOSVolVolumeDiscountNumber.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.cboPOSVolVolumeDiscountNumber.Images.Add(((System.Drawing.Image)(resources.GetObject("cboPOSVolVolumeDiscountNumber.Images"))));
            this.cboPOSVolVolumeDiscountNumber.ItemHeight = 15;
            this.cboPOSVolVolumeDiscountNumber.Location = new System.Drawing.Point(288, 15);
            this.cboPOSVolVolumeDiscountNumber.MatchEntryTimeout = ((long)(2000));
            this.cboPOSVolVolumeDiscountNumber.MaxDropDownItems = ((short)(10));
            this.cboPOSVolVolumeDiscountNumber.MaxLength = 32767;
            this.cboPOSVolVolumeDiscountNumber.MouseCursor = System.Windows.Forms.Cursors.Default;
            this.cboPOSVolVolumeDiscountNumber.Name = "cboPOSVolVolumeDiscountNumber";
            this.cboPOSVolVolumeDiscountNumber.RowSubDividerColor = System.Drawing.Color.DarkGray;
            this.cboPOSVolVolumeDiscountNumber.Size = new System.Drawing.Size(49, 21);
            this.cboPOSVolVolumeDiscountNumber.TabIndex = 0;
            this.cboPOSVolVolumeDiscountNumber.SelChange += new System.ComponentModel.CancelEventHandler(this.cboPOSVolVolumeDiscountNumber_SelChange);
            this.cboPOSVolVolumeDiscountNumber.BeforeOpen += new System.ComponentModel.CancelEventHandler(this.cboPOSVolVolumeDiscountNumber_BeforeOpen);
            this.cboPOSVolVolumeDiscountNumber.PropBag = resources.GetString("cboPOSVolVolumeDiscountNumber.PropBag");
            // 
            // lblPOSVolVolumeDiscountApply
            // 
            this.lblPOSVolVolumeDiscountApply.AutoSize = true;
            this.lblPOSVolVolumeDiscountApply.Location = new System.Drawing.Point(205, 73);
            this.lblPOSVolVolumeDiscountApply.Name = "lblPOSVolVolumeDiscountApply";
            this.lblPOSVolVolumeDiscountApply.Size = new System.Drawing.Size(81, 13);
            this.lblPOSVolVolumeDiscountApply.TabIndex = 46;
            this.lblPOSVolVolumeDiscountApply.Text = "Apply Discount:";
            // 
            // btnPOSVolApplyToLCR
            // 
            this.btnPOSVolApplyToLCR.Location = new System.Drawing.Point(682, 417);
            this.btnPOSVolApplyToLCR.Name = "btnPOSVolApplyToLCR";
            this.btnPOSVolApplyToLCR.Size = new System.Drawing.Size(84, 23);
            this.btnPOSVolApplyToLCR.TabIndex = 13;
            this.btnPOSVolApplyToLCR.Text = "Apply To LCR";
            this.ttpPOSVolumeDiscount.SetToolTip(this.btnPOSVolApplyToLCR, "Save field values on this window to LCR");
            this.btnPOSVolApplyToLCR.UseVisualStyleBackColor = true;
            this.btnPOSVolApplyToLCR.Click += new System.EventHandler(this.btnPOSVolApplyToLCR_Click);
            // 
            // lblInterval2
            // 
            this.lblInterval2.AutoSize = true;
            this.lblInterval2.Location = new System.Drawing.Point(250, 175);
            this.lblInterval2.Name = "lblInterval2";
            this.lblInterval2.Size = new System.Drawing.Size(13, 13);
            this.lblInterval2.TabIndex = 66;
            this.lblInterval2.Text = "3";
            // 
            // lblInterval1
            // 
            this.lblInterval1.AutoSize = true;
            this.lblInterval1.Location = new System.Drawing.Point(250, 151);
            this.lblInterval1.Name = "lblInterval1";
            this.lblInterval1.Size = new System.Drawing.Size(13, 13);
            this.lblInterval1.TabIndex = 65;
            this.lblInterval1.Text = "2";
            // 
            // lblInterval10
            // 
            this.lblInterval10.AutoSize = true;
            this.lblInterval10.Location = new System.Drawing.Point(250, 127);
            this.lblInterval10.Name = "lblInterval10";
            this.lblInterval10.Size = new System.Drawing.Size(13, 13);
            this.lblInterval10.TabIndex = 64;
            this.lblInterval10.Text = "1";
            // 
            // label1
            // 
            this.label1.AutoSize = true;
            this.label1.Location = new System.Drawing.Point(401, 105);
            this.label1.Name = "label1";
            this.label1.Size = new System.Drawing.Size(47, 13);
            this.label1.TabIndex = 63;
            this.label1.Text = "Percent:";
            // 
            // label2
            // 
            this.label2.AutoSize = true;
            this.label2.Location = new System.Drawing.Point(484, 105);
            this.label2.Name = "label2";
            this.label2.Size = new System.Drawing.Size(48, 13);
            this.label2.TabIndex = 62;
            this.label2.Text = "Per Unit:";
            // 
            // label3
            // 
            this.label3.AutoSize = true;
            this.label3.Location = new System.Drawing.Point(288, 105);
            this.label3.Name = "label3";
            this.label3.Size = new System.Drawing.Size(45, 13);
            this.label3.TabIndex = 61;
            this.label3.Text = "Volume:";
            // 
            // label4
            // 
            this.label4.AutoSize = true;
            this.label4.Location = new System.Drawing.Point(233, 105);
            this.label4.Name = "label4";
            this.label4.Size = new System.Drawing.Size(49, 13);
            this.label4.TabIndex = 60;
            this.label4.Text = "Discount";
            // 
            // txtPOSVolVolumeDiscountPerUnit2
            // 
            this.txtPOSVolVolumeDiscountPerUnit2.AccessibleName = "Per Unit";
            this.txtPOSVolVolumeDiscountPerUnit2.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtPOSVolVolumeDiscountPerUnit2.Location = new System.Drawing.Point(482, 173);
            this.txtPOSVolVolumeDiscountPerUnit2.Name = "txtPOSVolVolumeDiscountPerUnit2";
            this.txtPOSVolVolumeDiscountPerUnit2.Size = new System.Drawing.Size(54, 20);
            this.txtPOSVolVolumeDiscountPerUnit2.TabIndex = 11;
            // 
            // txtPOSVolVolumeDiscountPerUnit1
            // 
            this.txtPOSVolVolumeDiscountPerUnit1.AccessibleName = "Per Unit";
            this.txtPOSVolVolumeDiscountPerUnit1.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtPOSVolVolumeDiscountPerUnit1.Location = new System.Drawing.Point(482, 148);
            this.txtPOSVolVolumeDiscountPerUnit1.Name = "txtPOSVolVolumeDiscountPerUnit1";
            this.txtPOSVolVolumeDiscountPerUnit1.Size = new System.Drawing.Size(54, 20);
            this.txtPOSVolVolumeDiscountPerUnit1.TabIndex = 8;
            // 
            // txtPOSVolVolumeDiscountPercent2
            // 
            this.txtPOSVolVolumeDiscountPercent2.AccessibleName = "Percent";
            this.txtPOSVolVolumeDiscountPercent2.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtPOSVolVolumeDiscountPercent2.Location = new System.Drawing.Point(399, 173);
            this.txtPOSVolVolumeDiscountPercent2.Name = "txtPOSVolVolumeDiscountPercent2";
            this.txtPOSVolVolumeDiscountPercent2.Size = new System.Drawing.Size(52, 20);
            this.txtPOSVolVolumeDiscountPercent2.TabIndex = 10;
            // 
            // txtPOSVolVolumeDiscountPercent1
            // 
            this.txtPOSVolVolumeDiscountPercent1.AccessibleName = "Percent";
            this.txtPOSVolVolumeDiscountPercent1.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtPOSVolVolumeDiscountPercent1.Location = new System.Drawing.Point(399, 148);
            this.txtPOSVolVolumeDiscountPercent1.Name = "txtPOSVolVolumeDiscountPercent1";
            this.txtPOSVolVolumeDiscountPercent1.Size = new System.Drawing.Size(52, 20);
            this.txtPOSVolVolumeDiscountPercent1.TabIndex = 7;
            // 
            // txtPOSVolVolumeDiscountAmount2
            // 
            this.txtPOSVolVolumeDiscountAmount2.AccessibleName = "Volume";
            this.txtPOSVolVolumeDiscountAmount2.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtPOSVolVolumeDiscountAmount2.Location = new System.Drawing.Point(288, 173);
            this.txtPOSVolVolumeDiscountAmount2.Name = "txtPOSVolVolumeDiscountAmount2";
            this.txtPOSVolVolumeDiscountAmount2.Size = new System.Drawing.Size(42, 20);
            this.txtPOSVolVolumeDiscountAmount2.TabIndex = 9;
            // 
            // txtPOSVolVolumeDiscountAmount1
            // 
            this.txtPOSVolVolumeDiscountAmount1.AcceptsReturn = true;
            this.txtPOSVolVolumeDiscountAmount1.AccessibleName = "Volume";
            this.txtPOSVolVolumeDiscountAmount1.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtPOSVolVolumeDiscountAmount1.Location = new System.Drawing.Point(288, 148);
            this.txtPOSVolVolumeDiscountAmount1.Name = "txtPOSVolVolumeDiscountAmount1";
            this.txtPOSVolVolumeDiscountAmount1.Size = new System.Drawing.Size(42, 20);
            this.txtPOSVolVolumeDiscountAmount1.TabIndex = 6;
            // 
            // txtPOSVolVolumeDiscountAmount0
            // 
            this.txtPOSVolVolumeDiscountAmount0.AccessibleName = "Volume";
            this.txtPOSVolVolumeDiscountAmount0.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtPOSVolVolumeDiscountAmount0.Location = new System.Drawing.Point(288, 124);
            this.txtPOSVolVolumeDiscountAmount0.Name = "txtPOSVolVolumeDiscountAmount0";
            this.txtPOSVolVolumeDiscountAmount0.Size = new System.Drawing.Size(42, 20);
            this.txtPOSVolVolumeDiscountAmount0.TabIndex = 3;
            // 
            // txtPOSVolVolumeDiscountPercent0
            // 
            this.txtPOSVolVolumeDiscountPercent0.AccessibleName = "Percent";
            this.txtPOSVolVolumeDiscountPercent0.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtPOSVolVolumeDiscountPercent0.Location = new System.Drawing.Point(399, 124);
            this.txtPOSVolVolumeDiscountPercent0.Name = "txtPOSVolVolumeDiscountPercent0";
            this.txtPOSVolVolumeDiscountPercent0.Size = new System.Drawing.Size(52, 20);
            this.txtPOSVolVolumeDiscountPercent0.TabIndex = 4;
            // 
            // txtPOSVolVolumeDiscountPerUnit0
            // 
            this.txtPOSVolVolumeDiscountPerUnit0.AccessibleName = "Per Unit";
            this.txtPOSVolVolumeDiscountPerUnit0.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtPOSVolVolumeDiscountPerUnit0.Location = new System.Drawing.Point(482, 124);
            this.txtPOSVolVolumeDiscountPerUnit0.Name = "txtPOSVolVolumeDiscountPerUnit0";
            this.txtPOSVolVolumeDiscountPerUnit0.Size = new System.Drawing.Size(54, 20);
            this.txtPOSVolVolumeDiscountPerUnit0.TabIndex = 5;
            // 
            // cboPOSVolVolumeDiscountApply
            // 
            this.cboPOSVolVolumeDiscountApply.AccessibleName = "Apply Discount";
            this.cboPOSVolVolumeDiscountApply.AddItemSeparator = ';';
            this.cboPOSVolVolumeDiscountApply.AllowColMove = false;
            this.cboPOSVolVolumeDiscountApply.AllowSort = false;
            this.cboPOSVolVolumeDiscountApply.AlternatingRows = true;
            this.cboPOSVolVolumeDiscountApply.AutoSize = false;
            this.cboPOSVolVolumeDiscountApply.Caption = "";
            this.cboPOSVolVolumeDiscountApply.CaptionHeight = 17;
            this.cboPOSVolVolumeDiscountApply.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal;
            this.cboPOSVolVolumeDiscountApply.ColumnCaptionHeight = 17;
            this.cboPOSVolVolumeDiscountApply.ColumnFooterHeight = 17;
            this.cboPOSVolVolumeDiscountApply.ColumnHeaders = false;
            this.cboPOSVolVolumeDiscountApply.ComboStyle = C1.Win.C1List.ComboStyleEnum.DropdownList;
            this.cboPOSVolVolumeDiscountApply.ContentHeight = 16;
            this.cboPOSVolVolumeDiscountApply.DataMode = C1.Win.C1List.DataModeEnum.AddItem;
            this.cboPOSVolVolumeDiscountApply.DeadAreaBackColor = System.Drawing.Color.Empty;
            this.cboPOSVolVolumeDiscountApply.DefColWidth = 20;
            this.cboPOSVolVolumeDiscountApply.EditorBackColor = System.Drawing.SystemColors.Window;
            this.cboPOSVolVolumeDiscountApply.EditorFont = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.cboPOSVolVolumeDiscountApply.EditorForeColor = System.Drawing.SystemColors.WindowText;
            this.cboPOSVolVolumeDiscountApply.EditorHeight = 16;
            this.cboPOSVolVolumeDiscountApply.ExtendRightColumn = true;
            this.cboPOSVolVolumeDiscountApply.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.cboPOSVolVolumeDiscountApply.Images.Add(((System.Drawing.Image)(resources.GetObject("cboPOSVolVolumeDiscountApply.Images"))));
            this.cboPOSVolVolumeDiscountApply.ItemHeight = 15;
            this.cboPOSVolVolumeDiscountApply.Location = new System.Drawing.Point(288, 69);
            this.cboPOSVolVolumeDiscountApply.MatchEntryTimeout = ((long)(2000));
            this.cboPOSVolVolumeDiscountApply.MaxDropDownItems = ((short)(20));
            this.cboPOSVolVolumeDiscountApply.MaxLength = 32767;
            this.cboPOSVolVolumeDiscountApply.MouseCursor = System.Windows.Forms.Cursors.Default;
            this.cboPOSVolVolumeDiscountApply.Name = "cboPOSVolVolumeDiscountApply";
            this.cboPOSVolVolumeDiscountApply.RowSubDividerColor = System.Drawing.Color.DarkGray;
            this.cboPOSVolVolumeDiscountApply.Size = new System.Drawing.Size(107, 22);
            this.cboPOSVolVolumeDiscountApply.TabIndex = 2;
            this.cboPOSVolVolumeDiscountApply.PropBag = resources.GetString("cboPOSVolVolumeDiscountApply.PropBag");
            // 
            // uclPOSVolumeDiscount
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.Controls.Add(this.txtPOSVolVolumeDiscountPerUnit2);
            this.Controls.Add(this.txtPOSVolVolumeDiscountPerUnit1);
            this.Controls.Add(this.txtPOSVolVolumeDiscountPercent2);
            this.Controls.Add(this.txtPOSVolVolumeDiscountPercent1);
            this.Controls.Add(this.txtPOSVolVolumeDiscountAmount2);
            this.Controls.Add(this.txtPOSVolVolumeDiscountAmount1);
            this.Controls.Add(this.txtPOSVolVolumeDiscountAmount0);
            this.Controls.Add(this.txtPOSVolVolumeDiscountPercent0);
            this.Controls.Add(this.txtPOSVolVolumeDiscountPerUnit0);
            this.Controls.Add(this.lblInterval2);
            this.Controls.Add(this.lblInterval1);
            this.Controls.Add(this.lblInterval10);
            this.Controls.Add(this.label1);
            this.Controls.Add(this.label2);
            this.Controls.Add(this.label3);
            this.Controls.Add(this.label4);
            this.Controls.Add(this.cboPOSVolVolumeDiscountApply);
            this.Controls.Add(this.btnPOSVolApplyToLCR);
            this.Controls.Add(this.lblPOSVolVolumeDiscountApply);
            this.Controls.Add(this.cboPOSVolVolumeDiscountNumber);
            this.Controls.Add(this.btnPOSVolCancel);
            this.Controls.Add(this.txtPOSVolVolumeDiscountName);
            this.Controls.Add(this.lblPOSVolVolumeDiscountName);
            this.Controls.Add(this.lblPOSVolVolumeDiscountNumber);
            this.Name = "uclPOSVolumeDiscount";
            this.Size = new System.Drawing.Size(769, 443);
            ((System.ComponentModel.ISupportInitialize)(this.cboPOSVolVolumeDiscountNumber)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.cboPOSVolVolumeDiscountApply)).EndInit();
            this.ResumeLayout(false);
            this.PerformLayout();
        }
    }
}
