using System;
using System.ComponentModel;
using System.Diagnostics;
using System.Drawing;
using System.Windows.Forms;
using C1.Win.C1List;
using SystemFrameworkCS;

namespace EZCommand
{
	public partial class uclPOSAllProductSettings : System.Windows.Forms.UserControl, ifcUserControl
    {
        //UserControl overrides dispose to clean up the components.
        protected override void Dispose(bool disposing)
        {
            if (disposing && components != null)
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        //NOTE: The following procedure is required by the Windows Form Designer
        //It can be modified using the Windows Form Designer.  
        //Do not modify it using the code editor.
        [System.Diagnostics.DebuggerStepThrough()]
        private void InitializeComponent()
        {
            this.components = new System.ComponentModel.Container();
            System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(uclPOSAllProductSettings));
            this.btnPOSAllProductCancel = new System.Windows.Forms.Button();
            this.lblPOSAllLockPrice = new System.Windows.Forms.Label();
            this.lblPOSAllPriceChange = new System.Windows.Forms.Label();
            this.lblPOSAllAllowDelivery = new System.Windows.Forms.Label();
            this.lblPOSAllLockDiscount = new System.Windows.Forms.Label();
            this.btnPOSAllApplyToLCR = new System.Windows.Forms.Button();
            this.ttpPOSProductSettings = new System.Windows.Forms.ToolTip(this.components);
            this.cboPOSAllAllowDelivery = new C1.Win.C1List.C1Combo();
            this.cboPOSAllPriceChange = new C1.Win.C1List.C1Combo();
            this.cboPOSAllLockPrice = new C1.Win.C1List.C1Combo();
            this.cboPOSAllLockDiscount = new C1.Win.C1List.C1Combo();
            ((System.ComponentModel.ISupportInitialize)(this.cboPOSAllAllowDelivery)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.cboPOSAllPriceChange)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.cboPOSAllLockPrice)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.cboPOSAllLockDiscount)).BeginInit();
            this.SuspendLayout();
            // 
            // btnPOSAllProductCancel
            // 
            this.btnPOSAllProductCancel.Location = new System.Drawing.Point(592, 417);
            this.btnPOSAllProductCancel.Name = "btnPOSAllProductCancel";
            this.btnPOSAllProductCancel.Size = new System.Drawing.Size(84, 23);
            this.btnPOSAllProductCancel.TabIndex = 4;
            this.btnPOSAllProductCancel.Text = "Restore";
            this.btnPOSAllProductCancel.UseVisualStyleBackColor = true;
            this.btnPOSAllProductCancel.Click += new System.EventHandler(this.btnPOSAllProductCancel_Click);
            // 
            // lblPOSAllLockPrice
            // 
            this.lblPOSAllLockPrice.AutoSize = true;
            this.lblPOSAllLockPrice.Location = new System.Drawing.Point(302, 47);
            this.lblPOSAllLockPrice.Name = "lblPOSAllLockPrice";
            this.lblPOSAllLockPrice.Size = new System.Drawing.Size(61, 13);
            this.lblPOSAllLockPrice.TabIndex = 3;
            this.lblPOSAllLockPrice.Text = "Lock Price:";
            // 
            // lblPOSAllPriceChange
            // 
            this.lblPOSAllPriceChange.AutoSize = true;
            this.lblPOSAllPriceChange.Location = new System.Drawing.Point(217, 75);
            this.lblPOSAllPriceChange.Name = "lblPOSAllPriceChange";
            this.lblPOSAllPriceChange.Size = new System.Drawing.Size(146, 13);
            this.lblPOSAllPriceChange.TabIndex = 2;
            this.lblPOSAllPriceChange.Text = "Price Change is New Default:";
            // 
            // lblPOSAllAllowDelivery
            // 
            this.lblPOSAllAllowDelivery.AutoSize = true;
            this.lblPOSAllAllowDelivery.Location = new System.Drawing.Point(220, 103);
            this.lblPOSAllAllowDelivery.Name = "lblPOSAllAllowDelivery";
            this.lblPOSAllAllowDelivery.Size = new System.Drawing.Size(143, 13);
            this.lblPOSAllAllowDelivery.TabIndex = 1;
            this.lblPOSAllAllowDelivery.Text = "Allow Delivery Price Change:";
            // 
            // lblPOSAllLockDiscount
            // 
            this.lblPOSAllLockDiscount.AutoSize = true;
            this.lblPOSAllLockDiscount.Location = new System.Drawing.Point(231, 19);
            this.lblPOSAllLockDiscount.Name = "lblPOSAllLockDiscount";
            this.lblPOSAllLockDiscount.Size = new System.Drawing.Size(132, 13);
            this.lblPOSAllLockDiscount.TabIndex = 0;
            this.lblPOSAllLockDiscount.Text = "Lock Discount Categories:";
            // 
            // btnPOSAllApplyToLCR
            // 
            this.btnPOSAllApplyToLCR.Location = new System.Drawing.Point(682, 417);
            this.btnPOSAllApplyToLCR.Name = "btnPOSAllApplyToLCR";
            this.btnPOSAllApplyToLCR.Size = new System.Drawing.Size(84, 23);
            this.btnPOSAllApplyToLCR.TabIndex = 5;
            this.btnPOSAllApplyToLCR.Text = "Apply To LCR";
            this.ttpPOSProductSettings.SetToolTip(this.btnPOSAllApplyToLCR, "Save field values on this window to LCR");
            this.btnPOSAllApplyToLCR.UseVisualStyleBackColor = true;
            this.btnPOSAllApplyToLCR.Click += new System.EventHandler(this.btnPOSAllApplyToLCR_Click);
            // 
            // cboPOSAllAllowDelivery
            // 
            this.cboPOSAllAllowDelivery.AccessibleName = "Allow Delivery Price Change";
            this.cboPOSAllAllowDelivery.AddItemSeparator = ';';
            this.cboPOSAllAllowDelivery.AllowColMove = false;
            this.cboPOSAllAllowDelivery.AllowSort = false;
            this.cboPOSAllAllowDelivery.AlternatingRows = true;
            this.cboPOSAllAllowDelivery.AutoSize = false;
            this.cboPOSAllAllowDelivery.Caption = "";
            this.cboPOSAllAllowDelivery.CaptionHeight = 17;
            this.cboPOSAllAllowDelivery.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal;
            this.cboPOSAllAllowDelivery.ColumnCaptionHeight = 17;
            this.cboPOSAllAllowDelivery.ColumnFooterHeight = 17;
            this.cboPOSAllAllowDelivery.ColumnHeaders = false;
            this.cboPOSAllAllowDelivery.ComboStyle = C1.Win.C1List.ComboStyleEnum.DropdownList;
            this.cboPOSAllAllowDelivery.ContentHeight = 16;
            this.cboPOSAllAllowDelivery.DataMode = C1.Win.C1List.DataModeEnum.AddItem;
            this.cboPOSAllAllowDelivery.DeadAreaBackColor = System.Drawing.Color.Empty;
            this.cboPOSAllAllowDelivery.DefColWidth = 20;
            this.cboPOSAllAllowDelivery.EditorBackColor = System.Drawing.SystemColors.Window;
            this.cboPOSAllAllowDelivery.EditorFont = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.cboPOSAllAllowDelivery.EditorForeColor = System.Drawing.SystemColors.WindowText;
            this.cboPOSAllAllowDelivery.EditorHeight = 16;
            this.cboPOSAllAllowDelivery.ExtendRightColumn = true;
            this.cboPOSAllAllowDelivery.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.cboPOSAllAllowDelivery.Images.Add(((System.Drawing.Image)(resources.GetObject("cboPOSAllAllowDelivery.Images"))));
            this.cboPOSAllAllowDelivery.ItemHeight = 15;
            this.cboPOSAllAllowDelivery.Location = new System.Drawing.Point(366, 99);
            this.cboPOSAllAllowDelivery.MatchEntryTimeout = ((long)(2000));
            this.cboPOSAllAllowDelivery.MaxDropDownItems = ((short)(20));
            this.cboPOSAllAllowDelivery.MaxLength = 32767;
            this.cboPOSAllAllowDelivery.MouseCursor = System.Windows.Forms.Cursors.Default;
            this.cboPOSAllAllowDelivery.Name = "cboPOSAllAllowDelivery";
            this.cboPOSAllAllowDelivery.RowSubDividerColor = System.Drawing.Color.DarkGray;
            this.cboPOSAllAllowDelivery.Size = new System.Drawing.Size(52, 22);
            this.cboPOSAllAllowDelivery.TabIndex = 3;
            this.cboPOSAllAllowDelivery.PropBag = resources.GetString("cboPOSAllAllowDelivery.PropBag");
            // 
            // cboPOSAllPriceChange
            // 
            this.cboPOSAllPriceChange.AccessibleName = "Price Change is New Default";
            this.cboPOSAllPriceChange.AddItemSeparator = ';';
            this.cboPOSAllPriceChange.AllowColMove = false;
            this.cboPOSAllPriceChange.AllowSort = false;
            this.cboPOSAllPriceChange.AlternatingRows = true;
            this.cboPOSAllPriceChange.AutoSize = false;
            this.cboPOSAllPriceChange.Caption = "";
            this.cboPOSAllPriceChange.CaptionHeight = 17;
            this.cboPOSAllPriceChange.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal;
            this.cboPOSAllPriceChange.ColumnCaptionHeight = 17;
            this.cboPOSAllPriceChange.ColumnFooterHeight = 17;
            this.cboPOSAllPriceChange.ColumnHeaders = false;
            this.cboPOSAllPriceChange.ComboStyle = C1.Win.C1List.ComboStyleEnum.DropdownList;
            this.cboPOSAllPriceChange.ContentHeight = 16;
            this.cboPOSAllPriceChange.DataMode = C1.Win.C1List.DataModeEnum.AddItem;
            this.cboPOSAllPriceChange.DeadAreaBackColor = System.Drawing.Color.Empty;
            this.cboPOSAllPriceChange.DefColWidth = 20;
            this.cboPOSAllPriceChange.EditorBackColor = System.Drawing.SystemColors.Window;
            this.cboPOSAllPriceChange.EditorFont = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.cboPOSAllPriceChange.EditorForeColor = System.Drawing.SystemColors.WindowText;
            this.cboPOSAllPriceChange.EditorHeight = 16;
            this.cboPOSAllPriceChange.ExtendRightColumn = true;
            this.cboPOSAllPriceChange.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.cboPOSAllPriceChange.Images.Add(((System.Drawing.Image)(resources.GetObject("cboPOSAllPriceChange.Images"))));
            this.cboPOSAllPriceChange.ItemHeight = 15;
            this.cboPOSAllPriceChange.Location = new System.Drawing.Point(366, 71);
            this.cboPOSAllPriceChange.MatchEntryTimeout = ((long)(2000));
            this.cboPOSAllPriceChange.MaxDropDownItems = ((short)(20));
            this.cboPOSAllPriceChange.MaxLength = 32767;
            this.cboPOSAllPriceChange.MouseCursor = System.Windows.Forms.Cursors.Default;
            this.cboPOSAllPriceChange.Name = "cboPOSAllPriceChange";
            this.cboPOSAllPriceChange.RowSubDividerColor = System.Drawing.Color.DarkGray;
            this.cboPOSAllPriceChange.Size = new System.Drawing.Size(52, 22);
            this.cboPOSAllPriceChange.TabIndex = 2;
            this.cboPOSAllPriceChange.PropBag = resources.GetString("cboPOSAllPriceChange.PropBag");
            // 
            // cboPOSAllLockPrice
            // 
            this.cboPOSAllLockPrice.AccessibleName = "Lock Price";
            this.cboPOSAllLockPrice.AddItemSeparator = ';';
            this.cboPOSAllLockPrice.AllowColMove = false;
            this.cboPOSAllLockPrice.AllowSort = false;
            this.cboPOSAllLockPrice.AlternatingRows = true;
            this.cboPOSAllLockPrice.AutoSize = false;
            this.cboPOSAllLockPrice.Caption = "";
            this.cboPOSAllLockPrice.CaptionHeight = 17;
            this.cboPOSAllLockPrice.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal;
            this.cboPOSAllLockPrice.ColumnCaptionHeight = 17;
            this.cboPOSAllLockPrice.ColumnFooterHeight = 17;
            this.cboPOSAllLockPrice.ColumnHeaders = false;
            this.cboPOSAllLockPrice.ComboStyle = C1.Win.C1List.ComboStyleEnum.DropdownList;
            this.cboPOSAllLockPrice.ContentHeight = 16;
            this.cboPOSAllLockPrice.DataMode = C1.Win.C1List.DataModeEnum.AddItem;
            this.cboPOSAllLockPrice.DeadAreaBackColor = System.Drawing.Color.Empty;
            this.cboPOSAllLockPrice.DefColWidth = 20;
            this.cboPOSAllLockPrice.EditorBackColor = System.Drawing.SystemColors.Window;
            this.cboPOSAllLockPrice.EditorFont = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.cboPOSAllLockPrice.EditorForeColor = System.Drawing.SystemColors.WindowText;
            this.cboPOSAllLockPrice.EditorHeight = 16;
            this.cboPOSAllLockPrice.ExtendRightColumn = true;
            this.cboPOSAllLockPrice.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.cboPOSAllLockPrice.Images.Add(((System.Drawing.Image)(resources.GetObject("cboPOSAllLockPrice.Images"))));
            this.cboPOSAllLockPrice.ItemHeight = 15;
            this.cboPOSAllLockPrice.Location = new System.Drawing.Point(366, 43);
            this.cboPOSAllLockPrice.MatchEntryTimeout = ((long)(2000));
            this.cboPOSAllLockPrice.MaxDropDownItems = ((short)(20));
            this.cboPOSAllLockPrice.MaxLength = 32767;
            this.cboPOSAllLockPrice.MouseCursor = System.Windows.Forms.Cursors.Default;
            this.cboPOSAllLockPrice.Name = "cboPOSAllLockPrice";
            this.cboPOSAllLockPrice.RowSubDividerColor = System.Drawing.Color.DarkGray;
            this.cboPOSAllLockPrice.Size = new System.Drawing.Size(52, 22);
            this.cboPOSAllLockPrice.TabIndex = 1;
            this.cboPOSAllLockPrice.PropBag = resources.GetString("cboPOSAllLockPrice.PropBag");
            // 
            // cboPOSAllLockDiscount
            // 
            this.cboPOSAllLockDiscount.AccessibleName = "Lock Discount Categories";
            this.cboPOSAllLockDiscount.AddItemSeparator = ';';
            this.cboPOSAllLockDiscount.AllowColMove = false;
            this.cboPOSAllLockDiscount.AllowSort = false;
            this.cboPOSAllLockDiscount.AlternatingRows = true;
            this.cboPOSAllLockDiscount.AutoSize = false;
            this.cboPOSAllLockDiscount.Caption = "";
            this.cboPOSAllLockDiscount.CaptionHeight = 17;
            this.cboPOSAllLockDiscount.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal;
            this.cboPOSAllLockDiscount.ColumnCaptionHeight = 17;
            this.cboPOSAllLockDiscount.ColumnFooterHeight = 17;
            this.cboPOSAllLockDiscount.ColumnHeaders = false;
            this.cboPOSAllLockDiscount.ComboStyle = C1.Win.C1List.ComboStyleEnum.DropdownList;
            this.cboPOSAllLockDiscount.ContentHeight = 16;
            this.cboPOSAllLockDiscount.DataMode = C1.Win.C1List.DataModeEnum.AddItem;
            this.cboPOSAllLockDiscount.DeadAreaBackColor = System.Drawing.Color.Empty;
            this.cboPOSAllLockDiscount.DefColWidth = 20;
            this.cboPOSAllLockDiscount.EditorBackColor = System.Drawing.SystemColors.Window;
            this.cboPOSAllLockDiscount.EditorFont = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.cboPOSAllLockDiscount.EditorForeColor = System.Drawing.SystemColors.WindowText;
            this.cboPOSAllLockDiscount.EditorHeight = 16;
            this.cboPOSAllLockDiscount.ExtendRightColumn = true;
            this.cboPOSAllLockDiscount.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.cboPOSAllLockDiscount.Images.Add(((System.Drawing.Image)(resources.GetObject("cboPOSAllLockDiscount.Images"))));
            this.cboPOSAllLockDiscount.ItemHeight = 15;
            this.cboPOSAllLockDiscount.Location = new System.Drawing.Point(366, 15);
            this.cboPOSAllLockDiscount.MatchEntryTimeout = ((long)(2000));
            this.cboPOSAllLockDiscount.MaxDropDownItems = ((short)(20));
            this.cboPOSAllLockDiscount.MaxLength = 32767;
            this.cboPOSAllLockDiscount.MouseCursor = System.Windows.Forms.Cursors.Default;
            this.cboPOSAllLockDiscount.Name = "cboPOSAllLockDiscount";
            this.cboPOSAllLockDiscount.RowSubDividerColor = System.Drawing.Color.DarkGray;
            this.cboPOSAllLockDiscount.Size = new System.Drawing.Size(52, 22);
            this.cboPOSAllLockDiscount.TabIndex = 0;
            this.cboPOSAllLockDiscount.PropBag = resources.GetString("cboPOSAllLockDiscount.PropBag");
            // 
            // uclPOSAllProductSettings
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.Controls.Add(this.cboPOSAllAllowDelivery);
            this.Controls.Add(this.cboPOSAllPriceChange);
            this.Controls.Add(this.cboPOSAllLockPrice);
            this.Controls.Add(this.cboPOSAllLockDiscount);
            this.Controls.Add(this.btnPOSAllApplyToLCR);
            this.Controls.Add(this.btnPOSAllProductCancel);
            this.Controls.Add(this.lblPOSAllLockDiscount);
            this.Controls.Add(this.lblPOSAllAllowDelivery);
            this.Controls.Add(this.lblPOSAllPriceChange);
            this.Controls.Add(this.lblPOSAllLockPrice);
            this.Name = "uclPOSAllProductSettings";
            this.Size = new System.Drawing.Size(769, 443);
            ((System.ComponentModel.ISupportInitialize)(this.cboPOSAllAllowDelivery)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.cboPOSAllPriceChange)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.cboPOSAllLockPrice)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.cboPOSAllLockDiscount)).EndInit();
            this.ResumeLayout(false);
            this.PerformLayout();

        }
        private System.Windows.Forms.Label lblPOSAllLockPrice;
		private System.Windows.Forms.Label lblPOSAllPriceChange;
		private System.Windows.Forms.Label lblPOSAllAllowDelivery;
		private System.Windows.Forms.Label lblPOSAllLockDiscount;
		private System.Windows.Forms.Button btnPOSAllProductCancel;
		private System.Windows.Forms.Button btnPOSAllApplyToLCR;
		private C1.Win.C1List.C1Combo cboPOSAllLockDiscount;
		private C1.Win.C1List.C1Combo cboPOSAllLockPrice;
		private C1.Win.C1List.C1Combo cboPOSAllPriceChange;
		private C1.Win.C1List.C1Combo cboPOSAllAllowDelivery;
		private bool _blnVisited = false;

		//Required by the Windows Form Designer
		private System.ComponentModel.IContainer components;

		private System.Windows.Forms.ToolTip ttpPOSProductSettings;

		public event dlgStatus UpdateStatus;

		public event dlgCommunicationFailed CommunicationFailed;

		public event dlgClear ConfigurationClear;

		public event dlgSave ConfigurationSave;

		public bool IsDirty
		{
			get
			{
				return clsVariables._clsConfiguration.IsDirty;
			}
		}
    }
}
