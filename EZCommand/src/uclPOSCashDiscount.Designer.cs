using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;

namespace EZCommand
{
    partial class uclPOSCashDiscount
    {
        private IContainer components;

        protected override void Dispose(bool disposing)
        {
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        #region Component Designer generated code

        private void InitializeComponent()
        {
            this.components = new Container();
            ComponentResourceManager resources = new ComponentResourceManager(typeof(uclPOSCashDiscount));
            this.btnPOSCashCancel = new Button();
            this.txtPOSCashCashDiscountName = new TextBox();
            this.lblPOSCashCashDiscountName = new Label();
            this.lblPOSCashCashDiscountNumber = new Label();
            this.cboPOSCashCashDiscountNumber = new C1.Win.C1List.C1Combo();
            this.lblPOSCashCashDiscountApply = new Label();
            this.btnPOSCashApplyToLCR = new Button();
            this.txtPOSCashCashDiscountPerUnit2 = new TextBox();
            this.txtPOSCashCashDiscountPerUnit1 = new TextBox();
            this.txtPOSCashCashDiscountPercent2 = new TextBox();
            this.txtPOSCashCashDiscountPercent1 = new TextBox();
            this.txtPOSCashCashDiscountDays2 = new TextBox();
            this.txtPOSCashCashDiscountDays1 = new TextBox();
            this.lblInterval2 = new Label();
            this.lblInterval1 = new Label();
            this.lblInterval0 = new Label();
            this.txtPOSCashCashDiscountDays0 = new TextBox();
            this.txtPOSCashCashDiscountPercent0 = new TextBox();
            this.txtPOSCashCashDiscountPerUnit0 = new TextBox();
            this.lblPercent = new Label();
            this.lblPerUnit = new Label();
            this.lblDays = new Label();
            this.lblInterval = new Label();
            this.ttpPOSCashDiscount = new ToolTip(this.components);
            this.cboPOSCashCashDiscountApply = new C1.Win.C1List.C1Combo();
            ((ISupportInitialize)(this.cboPOSCashCashDiscountNumber)).BeginInit();
            ((ISupportInitialize)(this.cboPOSCashCashDiscountApply)).BeginInit();
            this.SuspendLayout();
            // 
            // btnPOSCashCancel
            // 
            this.btnPOSCashCancel.Location = new Point(592, 417);
            this.btnPOSCashCancel.Name = "btnPOSCashCancel";
            this.btnPOSCashCancel.Size = new Size(84, 23);
            this.btnPOSCashCancel.TabIndex = 12;
            this.btnPOSCashCancel.Text = "Restore";
            this.btnPOSCashCancel.UseVisualStyleBackColor = true;
            this.btnPOSCashCancel.Click += new System.EventHandler(this.btnPOSCashCancel_Click);
            // 
            // txtPOSCashCashDiscountName
            // 
            this.txtPOSCashCashDiscountName.AccessibleName = "Cash Discount Name";
            this.txtPOSCashCashDiscountName.Font = new Font("Courier New", 8.25F, FontStyle.Regular, GraphicsUnit.Point, ((byte)(0)));
            this.txtPOSCashCashDiscountName.Location = new Point(288, 43);
            this.txtPOSCashCashDiscountName.Name = "txtPOSCashCashDiscountName";
            this.txtPOSCashCashDiscountName.Size = new Size(191, 20);
            this.txtPOSCashCashDiscountName.TabIndex = 1;
            // 
            // lblPOSCashCashDiscountName
            // 
            this.lblPOSCashCashDiscountName.AutoSize = true;
            this.lblPOSCashCashDiscountName.Location = new Point(175, 46);
            this.lblPOSCashCashDiscountName.Name = "lblPOSCashCashDiscountName";
            this.lblPOSCashCashDiscountName.Size = new Size(110, 13);
            this.lblPOSCashCashDiscountName.TabIndex = 32;
            this.lblPOSCashCashDiscountName.Text = "Cash Discount Name:";
            // 
            // lblPOSCashCashDiscountNumber
            // 
            this.lblPOSCashCashDiscountNumber.AutoSize = true;
            this.lblPOSCashCashDiscountNumber.Location = new Point(166, 19);
            this.lblPOSCashCashDiscountNumber.Name = "lblPOSCashCashDiscountNumber";
            this.lblPOSCashCashDiscountNumber.Size = new Size(119, 13);
            this.lblPOSCashCashDiscountNumber.TabIndex = 30;
            this.lblPOSCashCashDiscountNumber.Text = "Cash Discount Number:";
            // 
            // cboPOSCashCashDiscountNumber
            // 
            this.cboPOSCashCashDiscountNumber.AccessibleName = "Cash Discount Number";
            this.cboPOSCashCashDiscountNumber.AddItemSeparator = ';';
            this.cboPOSCashCashDiscountNumber.AlternatingRows = true;
            this.cboPOSCashCashDiscountNumber.AutoSize = false;
            this.cboPOSCashCashDiscountNumber.Caption = "";
            this.cboPOSCashCashDiscountNumber.CaptionHeight = 17;
            this.cboPOSCashCashDiscountNumber.CharacterCasing = CharacterCasing.Normal;
            this.cboPOSCashCashDiscountNumber.ColumnCaptionHeight = 17;
            this.cboPOSCashCashDiscountNumber.ColumnFooterHeight = 17;
            this.cboPOSCashCashDiscountNumber.ColumnHeaders = false;
            this.cboPOSCashCashDiscountNumber.ComboStyle = C1.Win.C1List.ComboStyleEnum.DropdownList;
            this.cboPOSCashCashDiscountNumber.ContentHeight = 15;
            this.cboPOSCashCashDiscountNumber.DataMode = C1.Win.C1List.DataModeEnum.AddItem;
            this.cboPOSCashCashDiscountNumber.DeadAreaBackColor = Color.Empty;
            this.cboPOSCashCashDiscountNumber.DefColWidth = 20;
            this.cboPOSCashCashDiscountNumber.EditorBackColor = SystemColors.Window;
            this.cboPOSCashCashDiscountNumber.EditorFont = new Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, ((byte)(0)));
            this.cboPOSCashCashDiscountNumber.EditorForeColor = SystemColors.WindowText;
            this.cboPOSCashCashDiscountNumber.EditorHeight = 15;
            this.cboPOSCashCashDiscountNumber.Font = new Font("Courier New", 8.25F, FontStyle.Regular, GraphicsUnit.Point, ((byte)(0)));
            this.cboPOSCashCashDiscountNumber.Images.Add(((Image)(resources.GetObject("cboPOSCashCashDiscountNumber.Images"))));
            this.cboPOSCashCashDiscountNumber.ItemHeight = 15;
            this.cboPOSCashCashDiscountNumber.Location = new Point(288, 15);
            this.cboPOSCashCashDiscountNumber.MatchEntryTimeout = ((long)(2000));
            this.cboPOSCashCashDiscountNumber.MaxDropDownItems = ((short)(10));
            this.cboPOSCashCashDiscountNumber.MaxLength = 32767;
            this.cboPOSCashCashDiscountNumber.MouseCursor = Cursors.Default;
            this.cboPOSCashCashDiscountNumber.Name = "cboPOSCashCashDiscountNumber";
            this.cboPOSCashCashDiscountNumber.RowSubDividerColor = Color.DarkGray;
            this.cboPOSCashCashDiscountNumber.Size = new Size(51, 21);
            this.cboPOSCashCashDiscountNumber.TabIndex = 0;
            this.cboPOSCashCashDiscountNumber.SelChange += new CancelEventHandler(this.cboPOSCashCashDiscountNumber_SelChange);
            this.cboPOSCashCashDiscountNumber.BeforeOpen += new CancelEventHandler(this.cboPOSCashCashDiscountNumber_BeforeOpen);
            this.cboPOSCashCashDiscountNumber.PropBag = resources.GetString("cboPOSCashCashDiscountNumber.PropBag");
            // 
            // lblPOSCashCashDiscountApply
            // 
            this.lblPOSCashCashDiscountApply.AutoSize = true;
            this.lblPOSCashCashDiscountApply.Location = new Point(204, 73);
            this.lblPOSCashCashDiscountApply.Name = "lblPOSCashCashDiscountApply";
            this.lblPOSCashCashDiscountApply.Size = new Size(81, 13);
            this.lblPOSCashCashDiscountApply.TabIndex = 38;
            this.lblPOSCashCashDiscountApply.Text = "Apply Discount:";
            // 
            // btnPOSCashApplyToLCR
            // 
            this.btnPOSCashApplyToLCR.Location = new Point(682, 417);
            this.btnPOSCashApplyToLCR.Name = "btnPOSCashApplyToLCR";
            this.btnPOSCashApplyToLCR.Size = new Size(84, 23);
            this.btnPOSCashApplyToLCR.TabIndex = 13;
            this.btnPOSCashApplyToLCR.Text = "Apply To LCR";
            this.ttpPOSCashDiscount.SetToolTip(this.btnPOSCashApplyToLCR, "Save field values on this window to LCR");
            this.btnPOSCashApplyToLCR.UseVisualStyleBackColor = true;
            this.btnPOSCashApplyToLCR.Click += new System.EventHandler(this.btnPOSCashApplyToLCR_Click);
            // 
            // txtPOSCashCashDiscountPerUnit2
            // 
            this.txtPOSCashCashDiscountPerUnit2.AccessibleName = "Per Unit";
            this.txtPOSCashCashDiscountPerUnit2.Font = new Font("Courier New", 8.25F, FontStyle.Regular, GraphicsUnit.Point, ((byte)(0)));
            this.txtPOSCashCashDiscountPerUnit2.Location = new Point(460, 173);
            this.txtPOSCashCashDiscountPerUnit2.Name = "txtPOSCashCashDiscountPerUnit2";
            this.txtPOSCashCashDiscountPerUnit2.Size = new Size(52, 20);
            this.txtPOSCashCashDiscountPerUnit2.TabIndex = 11;
            // 
            // txtPOSCashCashDiscountPerUnit1
            // 
            this.txtPOSCashCashDiscountPerUnit1.AccessibleName = "Per Unit";
            this.txtPOSCashCashDiscountPerUnit1.Font = new Font("Courier New", 8.25F, FontStyle.Regular, GraphicsUnit.Point, ((byte)(0)));
            this.txtPOSCashCashDiscountPerUnit1.Location = new Point(460, 148);
            this.txtPOSCashCashDiscountPerUnit1.Name = "txtPOSCashCashDiscountPerUnit1";
            this.txtPOSCashCashDiscountPerUnit1.Size = new Size(52, 20);
            this.txtPOSCashCashDiscountPerUnit1.TabIndex = 8;
            // 
            // txtPOSCashCashDiscountPercent2
            // 
            this.txtPOSCashCashDiscountPercent2.AccessibleName = "Percent";
            this.txtPOSCashCashDiscountPercent2.Font = new Font("Courier New", 8.25F, FontStyle.Regular, GraphicsUnit.Point, ((byte)(0)));
            this.txtPOSCashCashDiscountPercent2.Location = new Point(359, 173);
            this.txtPOSCashCashDiscountPercent2.Name = "txtPOSCashCashDiscountPercent2";
            this.txtPOSCashCashDiscountPercent2.Size = new Size(52, 20);
            this.txtPOSCashCashDiscountPercent2.TabIndex = 10;
            // 
            // txtPOSCashCashDiscountPercent1
            // 
            this.txtPOSCashCashDiscountPercent1.AccessibleName = "Percent";
            this.txtPOSCashCashDiscountPercent1.Font = new Font("Courier New", 8.25F, FontStyle.Regular, GraphicsUnit.Point, ((byte)(0)));
            this.txtPOSCashCashDiscountPercent1.Location = new Point(359, 148);
            this.txtPOSCashCashDiscountPercent1.Name = "txtPOSCashCashDiscountPercent1";
            this.txtPOSCashCashDiscountPercent1.Size = new Size(52, 20);
            this.txtPOSCashCashDiscountPercent1.TabIndex = 7;
            // 
            // txtPOSCashCashDiscountDays2
            // 
            this.txtPOSCashCashDiscountDays2.AccessibleName = "Days";
            this.txtPOSCashCashDiscountDays2.Font = new Font("Courier New", 8.25F, FontStyle.Regular, GraphicsUnit.Point, ((byte)(0)));
            this.txtPOSCashCashDiscountDays2.Location = new Point(288, 173);
            this.txtPOSCashCashDiscountDays2.Name = "txtPOSCashCashDiscountDays2";
            this.txtPOSCashCashDiscountDays2.Size = new Size(42, 20);
            this.txtPOSCashCashDiscountDays2.TabIndex = 9;
            // 
            // txtPOSCashCashDiscountDays1
            // 
            this.txtPOSCashCashDiscountDays1.AccessibleName = "Days";
            this.txtPOSCashCashDiscountDays1.Font = new Font("Courier New", 8.25F, FontStyle.Regular, GraphicsUnit.Point, ((byte)(0)));
            this.txtPOSCashCashDiscountDays1.Location = new Point(288, 148);
            this.txtPOSCashCashDiscountDays1.Name = "txtPOSCashCashDiscountDays1";
            this.txtPOSCashCashDiscountDays1.Size = new Size(42, 20);
            this.txtPOSCashCashDiscountDays1.TabIndex = 6;
            // 
            // lblInterval2
            // 
            this.lblInterval2.AutoSize = true;
            this.lblInterval2.Location = new Point(250, 176);
            this.lblInterval2.Name = "lblInterval2";
            this.lblInterval2.Size = new Size(13, 13);
            this.lblInterval2.TabIndex = 82;
            this.lblInterval2.Text = "3";
            // 
            // lblInterval1
            // 
            this.lblInterval1.AutoSize = true;
            this.lblInterval1.Location = new Point(250, 151);
            this.lblInterval1.Name = "lblInterval1";
            this.lblInterval1.Size = new Size(13, 13);
            this.lblInterval1.TabIndex = 81;
            this.lblInterval1.Text = "2";
            // 
            // lblInterval0
            // 
            this.lblInterval0.AutoSize = true;
            this.lblInterval0.Location = new Point(250, 127);
            this.lblInterval0.Name = "lblInterval0";
            this.lblInterval0.Size = new Size(13, 13);
            this.lblInterval0.TabIndex = 80;
            this.lblInterval0.Text = "1";
            // 
            // txtPOSCashCashDiscountDays0
            // 
            this.txtPOSCashCashDiscountDays0.AccessibleName = "Days";
            this.txtPOSCashCashDiscountDays0.Font = new Font("Courier New", 8.25F, FontStyle.Regular, GraphicsUnit.Point, ((byte)(0)));
            this.txtPOSCashCashDiscountDays0.Location = new Point(288, 124);
            this.txtPOSCashCashDiscountDays0.Name = "txtPOSCashCashDiscountDays0";
            this.txtPOSCashCashDiscountDays0.Size = new Size(42, 20);
            this.txtPOSCashCashDiscountDays0.TabIndex = 3;
            // 
            // txtPOSCashCashDiscountPercent0
            // 
            this.txtPOSCashCashDiscountPercent0.AccessibleName = "Percent";
            this.txtPOSCashCashDiscountPercent0.Font = new Font("Courier New", 8.25F, FontStyle.Regular, GraphicsUnit.Point, ((byte)(0)));
            this.txtPOSCashCashDiscountPercent0.Location = new Point(359, 124);
            this.txtPOSCashCashDiscountPercent0.Name = "txtPOSCashCashDiscountPercent0";
            this.txtPOSCashCashDiscountPercent0.Size = new Size(52, 20);
            this.txtPOSCashCashDiscountPercent0.TabIndex = 4;
            // 
            // txtPOSCashCashDiscountPerUnit0
            // 
            this.txtPOSCashCashDiscountPerUnit0.AccessibleName = "Per Unit";
            this.txtPOSCashCashDiscountPerUnit0.Font = new Font("Courier New", 8.25F, FontStyle.Regular, GraphicsUnit.Point, ((byte)(0)));
            this.txtPOSCashCashDiscountPerUnit0.Location = new Point(460, 124);
            this.txtPOSCashCashDiscountPerUnit0.Name = "txtPOSCashCashDiscountPerUnit0";
            this.txtPOSCashCashDiscountPerUnit0.Size = new Size(52, 20);
            this.txtPOSCashCashDiscountPerUnit0.TabIndex = 5;
            // 
            // lblPercent
            // 
            this.lblPercent.AutoSize = true;
            this.lblPercent.Location = new Point(361, 105);
            this.lblPercent.Name = "lblPercent";
            this.lblPercent.Size = new Size(47, 13);
            this.lblPercent.TabIndex = 79;
            this.lblPercent.Text = "Percent:";
            // 
            // lblPerUnit
            // 
            this.lblPerUnit.AutoSize = true;
            this.lblPerUnit.Location = new Point(462, 105);
            this.lblPerUnit.Name = "lblPerUnit";
            this.lblPerUnit.Size = new Size(48, 13);
            this.lblPerUnit.TabIndex = 78;
            this.lblPerUnit.Text = "Per Unit:";
            // 
            // lblDays
            // 
            this.lblDays.AutoSize = true;
            this.lblDays.Location = new Point(293, 105);
            this.lblDays.Name = "lblDays";
            this.lblDays.Size = new Size(34, 13);
            this.lblDays.TabIndex = 77;
            this.lblDays.Text = "Days:";
            // 
            // lblInterval
            // 
            this.lblInterval.AutoSize = true;
            this.lblInterval.Location = new Point(233, 105);
            this.lblInterval.Name = "lblInterval";
            this.lblInterval.Size = new Size(49, 13);
            this.lblInterval.TabIndex = 76;
            this.lblInterval.Text = "Discount";
            // 
            // cboPOSCashCashDiscountApply
            // 
            this.cboPOSCashCashDiscountApply.AccessibleName = "Apply Discount";
            this.cboPOSCashCashDiscountApply.AddItemSeparator = ';';
            this.cboPOSCashCashDiscountApply.AllowColMove = false;
            this.cboPOSCashCashDiscountApply.AllowSort = false;
            this.cboPOSCashCashDiscountApply.AlternatingRows = true;
            this.cboPOSCashCashDiscountApply.AutoSize = false;
            this.cboPOSCashCashDiscountApply.Caption = "";
            this.cboPOSCashCashDiscountApply.CaptionHeight = 17;
            this.cboPOSCashCashDiscountApply.CharacterCasing = CharacterCasing.Normal;
            this.cboPOSCashCashDiscountApply.ColumnCaptionHeight = 17;
            this.cboPOSCashCashDiscountApply.ColumnFooterHeight = 17;
            this.cboPOSCashCashDiscountApply.ColumnHeaders = false;
            this.cboPOSCashCashDiscountApply.ComboStyle = C1.Win.C1List.ComboStyleEnum.DropdownList;
            this.cboPOSCashCashDiscountApply.ContentHeight = 16;
            this.cboPOSCashCashDiscountApply.DataMode = C1.Win.C1List.DataModeEnum.AddItem;
            this.cboPOSCashCashDiscountApply.DeadAreaBackColor = Color.Empty;
            this.cboPOSCashCashDiscountApply.DefColWidth = 20;
            this.cboPOSCashCashDiscountApply.EditorBackColor = SystemColors.Window;
            this.cboPOSCashCashDiscountApply.EditorFont = new Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, ((byte)(0)));
            this.cboPOSCashCashDiscountApply.EditorForeColor = SystemColors.WindowText;
            this.cboPOSCashCashDiscountApply.EditorHeight = 16;
            this.cboPOSCashCashDiscountApply.ExtendRightColumn = true;
            this.cboPOSCashCashDiscountApply.Font = new Font("Courier New", 8.25F, FontStyle.Regular, GraphicsUnit.Point, ((byte)(0)));
            this.cboPOSCashCashDiscountApply.Images.Add(((Image)(resources.GetObject("cboPOSCashCashDiscountApply.Images"))));
            this.cboPOSCashCashDiscountApply.ItemHeight = 15;
            this.cboPOSCashCashDiscountApply.Location = new Point(288, 69);
            this.cboPOSCashCashDiscountApply.MatchEntryTimeout = ((long)(2000));
            this.cboPOSCashCashDiscountApply.MaxDropDownItems = ((short)(20));
            this.cboPOSCashCashDiscountApply.MaxLength = 32767;
            this.cboPOSCashCashDiscountApply.MouseCursor = Cursors.Default;
            this.cboPOSCashCashDiscountApply.Name = "cboPOSCashCashDiscountApply";
            this.cboPOSCashCashDiscountApply.RowSubDividerColor = Color.DarkGray;
            this.cboPOSCashCashDiscountApply.Size = new Size(107, 22);
            this.cboPOSCashCashDiscountApply.TabIndex = 2;
            this.cboPOSCashCashDiscountApply.PropBag = resources.GetString("cboPOSCashCashDiscountApply.PropBag");
            // 
            // uclPOSCashDiscount
            // 
            this.AutoScaleDimensions = new SizeF(6F, 13F);
            this.AutoScaleMode = AutoScaleMode.Font;
            this.Controls.Add(this.txtPOSCashCashDiscountPerUnit2);
            this.Controls.Add(this.txtPOSCashCashDiscountPerUnit1);
            this.Controls.Add(this.txtPOSCashCashDiscountPercent2);
            this.Controls.Add(this.txtPOSCashCashDiscountPercent1);
            this.Controls.Add(this.txtPOSCashCashDiscountDays2);
            this.Controls.Add(this.txtPOSCashCashDiscountDays1);
            this.Controls.Add(this.lblInterval2);
            this.Controls.Add(this.lblInterval1);
            this.Controls.Add(this.lblInterval0);
            this.Controls.Add(this.txtPOSCashCashDiscountDays0);
            this.Controls.Add(this.txtPOSCashCashDiscountPercent0);
            this.Controls.Add(this.txtPOSCashCashDiscountPerUnit0);
            this.Controls.Add(this.lblPercent);
            this.Controls.Add(this.lblPerUnit);
            this.Controls.Add(this.lblDays);
            this.Controls.Add(this.lblInterval);
            this.Controls.Add(this.cboPOSCashCashDiscountApply);
            this.Controls.Add(this.btnPOSCashApplyToLCR);
            this.Controls.Add(this.lblPOSCashCashDiscountApply);
            this.Controls.Add(this.cboPOSCashCashDiscountNumber);
            this.Controls.Add(this.btnPOSCashCancel);
            this.Controls.Add(this.txtPOSCashCashDiscountName);
            this.Controls.Add(this.lblPOSCashCashDiscountName);
            this.Controls.Add(this.lblPOSCashCashDiscountNumber);
            this.Name = "uclPOSCashDiscount";
            this.Size = new Size(769, 443);
            ((ISupportInitialize)(this.cboPOSCashCashDiscountNumber)).EndInit();
            ((ISupportInitialize)(this.cboPOSCashCashDiscountApply)).EndInit();
            this.ResumeLayout(false);
            this.PerformLayout();
        }

        #endregion

        private Button btnPOSCashCancel;
        private TextBox txtPOSCashCashDiscountName;
        private Label lblPOSCashCashDiscountName;
        private Label lblPOSCashCashDiscountNumber;
        private C1.Win.C1List.C1Combo cboPOSCashCashDiscountNumber;
        private Label lblPOSCashCashDiscountApply;
        private Button btnPOSCashApplyToLCR;
        private C1.Win.C1List.C1Combo cboPOSCashCashDiscountApply;
        private TextBox txtPOSCashCashDiscountPerUnit2;
        private TextBox txtPOSCashCashDiscountPerUnit1;
        private TextBox txtPOSCashCashDiscountPercent2;
        private TextBox txtPOSCashCashDiscountPercent1;
        private TextBox txtPOSCashCashDiscountDays2;
        private TextBox txtPOSCashCashDiscountDays1;
        private Label lblInterval2;
        private Label lblInterval1;
        private Label lblInterval0;
        private TextBox txtPOSCashCashDiscountDays0;
        private TextBox txtPOSCashCashDiscountPercent0;
        private TextBox txtPOSCashCashDiscountPerUnit0;
        private Label lblPercent;
        private Label lblPerUnit;
        private Label lblDays;
        private Label lblInterval;
        private ToolTip ttpPOSCashDiscount;
    }
}
