/*
 * Builds the delivery display's layout: a field tree docked on the left, a template combo, a
 * read-only layout path box, browse and save/cancel buttons, and a panel holding the three split
 * drop labels. That panel also contains a same-sized detail panel with nine drop labels and nine
 * value labels. The combo's SelChange and the button clicks are wired here to handlers in the
 * other half of the class.
 */
using System;
using System.Text;
using System.Windows.Forms;

namespace EZCommand
{
    public partial class uclDeliveryDisplay : UserControl  
    {
        private System.ComponentModel.IContainer components = null;
        private System.Windows.Forms.Panel pnlDeliverySplit;
        /// <summary>
        /// Child of pnlDeliverySplit at (0,0) with the same 528x420 size, so when it is visible it
        /// covers the three split labels.
        /// </summary>
        private System.Windows.Forms.Panel pnlDeliveryDetail;
        private uclFieldTreeView uclFieldTreeView1;
        private System.Windows.Forms.Label lblSplitBig;
        private System.Windows.Forms.Label lblSplitSmall;
        private System.Windows.Forms.Label lblSplitMedium;
        private System.Windows.Forms.Label lblSelectTemplate;
        private C1.Win.C1List.C1Combo cboDeliveryTemplate;
        private System.Windows.Forms.Label lblCurrentLayout;
        private System.Windows.Forms.TextBox txtDeliveryCurrentLayout;
        private System.Windows.Forms.Button btnBrowseDeliveryLayout;
        private System.Windows.Forms.Button btnDeliverySave;
        private System.Windows.Forms.Button btnDeliveryCancel;
        private System.Windows.Forms.Button btnDeliverySaveAs;
        private System.Windows.Forms.Label lblDeliveryDetail8;
        private System.Windows.Forms.Label lblDeliveryDetail9;
        private System.Windows.Forms.Label lblDeliveryDetail2;
        private System.Windows.Forms.Label lblDeliveryDetail3;
        private System.Windows.Forms.Label lblDeliveryDetail4;
        private System.Windows.Forms.Label lblDeliveryDetail5;
        private System.Windows.Forms.Label lblDeliveryDetail6;
        private System.Windows.Forms.Label lblDeliveryDetail7;
        private System.Windows.Forms.Label lblDeliveryDetail1;
        private System.Windows.Forms.Label lblDeliveryDetailValue3;
        private System.Windows.Forms.Label lblDeliveryDetailValue2;
        private System.Windows.Forms.Label lblDeliveryDetailValue9;
        private System.Windows.Forms.Label lblDeliveryDetailValue8;
        private System.Windows.Forms.Label lblDeliveryDetailValue7;
        private System.Windows.Forms.Label lblDeliveryDetailValue6;
        private System.Windows.Forms.Label lblDeliveryDetailValue5;
        private System.Windows.Forms.Label lblDeliveryDetailValue4;
        private System.Windows.Forms.Label lblDeliveryDetailValue1;

        protected override void Dispose(bool disposing)
        {
            // Managed components are released only when disposing is true, not on the finalizer
            // path.
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        /// <summary>
        /// Layout is suspended while children are added to the panels and the panels to the
        /// control, then resumed once at the end.
        /// </summary>
        private void InitializeComponent()
        {
            this.lblSelectTemplate = new System.Windows.Forms.Label();
            System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(uclDeliveryDisplay));
            this.cboDeliveryTemplate = new C1.Win.C1List.C1Combo();
            this.lblCurrentLayout = new System.Windows.Forms.Label();
            this.txtDeliveryCurrentLayout = new System.Windows.Forms.TextBox();
            this.btnBrowseDeliveryLayout = new System.Windows.Forms.Button();
            this.btnDeliverySave = new System.Windows.Forms.Button();
            this.btnDeliveryCancel = new System.Windows.Forms.Button();
            this.btnDeliverySaveAs = new System.Windows.Forms.Button();
            this.pnlDeliverySplit = new System.Windows.Forms.Panel();
            this.pnlDeliveryDetail = new System.Windows.Forms.Panel();
            this.lblDeliveryDetailValue3 = new System.Windows.Forms.Label();
            this.lblDeliveryDetailValue2 = new System.Windows.Forms.Label();
            this.lblDeliveryDetailValue9 = new System.Windows.Forms.Label();
            this.lblDeliveryDetailValue8 = new System.Windows.Forms.Label();
            this.lblDeliveryDetailValue7 = new System.Windows.Forms.Label();
            this.lblDeliveryDetailValue6 = new System.Windows.Forms.Label();
            this.lblDeliveryDetailValue5 = new System.Windows.Forms.Label();
            this.lblDeliveryDetailValue4 = new System.Windows.Forms.Label();
            this.lblDeliveryDetailValue1 = new System.Windows.Forms.Label();
            this.lblDeliveryDetail8 = new System.Windows.Forms.Label();
            this.lblDeliveryDetail9 = new System.Windows.Forms.Label();
            this.lblDeliveryDetail2 = new System.Windows.Forms.Label();
            this.lblDeliveryDetail3 = new System.Windows.Forms.Label();
            this.lblDeliveryDetail4 = new System.Windows.Forms.Label();
            this.lblDeliveryDetail5 = new System.Windows.Forms.Label();
            this.lblDeliveryDetail6 = new System.Windows.Forms.Label();
            this.lblDeliveryDetail7 = new System.Windows.Forms.Label();
            this.lblDeliveryDetail1 = new System.Windows.Forms.Label();
            this.lblSplitSmall = new System.Windows.Forms.Label();
            this.lblSplitMedium = new System.Windows.Forms.Label();
            this.lblSplitBig = new System.Windows.Forms.Label();
            this.uclFieldTreeView1 = new uclFieldTreeView();
            this.pnlDeliverySplit.SuspendLayout();
            this.pnlDeliveryDetail.SuspendLayout();
            this.SuspendLayout();
            // 
            // lblSelectTemplate
            // 
            this.lblSelectTemplate.AutoSize = true;
            this.lblSelectTemplate.Location = new System.Drawing.Point(183, 9);
            this.lblSelectTemplate.Name = "lblSelectTemplate";
            this.lblSelectTemplate.Size = new System.Drawing.Size(87, 13);
            this.lblSelectTemplate.TabIndex = 2;
            this.lblSelectTemplate.Text = "Select Template:";
            // 
            // cboDeliveryTemplate
            // 
            this.cboDeliveryTemplate.AddItemSeparator = ';';
            this.cboDeliveryTemplate.AutoSize = false;
            this.cboDeliveryTemplate.ColumnHeaders = false;
            this.cboDeliveryTemplate.DefColWidth = 20;
            this.cboDeliveryTemplate.ExtendRightColumn = true;
            this.cboDeliveryTemplate.DataMode = C1.Win.C1List.DataModeEnum.AddItem;
            this.cboDeliveryTemplate.AllowColMove = false;
            this.cboDeliveryTemplate.AllowSort = false;
            this.cboDeliveryTemplate.AlternatingRows = true;
            this.cboDeliveryTemplate.AutoSize = false;
            this.cboDeliveryTemplate.Caption = "";
            this.cboDeliveryTemplate.CaptionHeight = 17;
            this.cboDeliveryTemplate.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal;
            this.cboDeliveryTemplate.ColumnCaptionHeight = 17;
            this.cboDeliveryTemplate.ColumnFooterHeight = 17;
            this.cboDeliveryTemplate.ComboStyle = C1.Win.C1List.ComboStyleEnum.DropdownList;
            this.cboDeliveryTemplate.AlternatingRows = true;
            this.cboDeliveryTemplate.ContentHeight = 15;
            this.cboDeliveryTemplate.DataMode = C1.Win.C1List.DataModeEnum.AddItem;
            this.cboDeliveryTemplate.DeadAreaBackColor = System.Drawing.Color.Empty;
            this.cboDeliveryTemplate.EditorBackColor = System.Drawing.SystemColors.Window;
            this.cboDeliveryTemplate.EditorFont = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.cboDeliveryTemplate.EditorForeColor = System.Drawing.SystemColors.WindowText;
            this.cboDeliveryTemplate.EditorHeight = 15;
            this.cboDeliveryTemplate.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.cboDeliveryTemplate.Images.Add(((System.Drawing.Image)(resources.GetObject("cboRegCSCalibrationNumber.Images"))));
            this.cboDeliveryTemplate.ItemHeight = 15;
            this.cboDeliveryTemplate.MatchEntryTimeout = ((long)(2000));
            this.cboDeliveryTemplate.MaxDropDownItems = ((short)(20));
            this.cboDeliveryTemplate.MaxLength = 32767;
            this.cboDeliveryTemplate.MouseCursor = System.Windows.Forms.Cursors.Default;
            this.cboDeliveryTemplate.PropBag = resources.GetString("cboDeliveryTemplate.PropBag");
            this.cboDeliveryTemplate.Location = new System.Drawing.Point(273, 5);
            this.cboDeliveryTemplate.Name = "cboDeliveryTemplate";
            this.cboDeliveryTemplate.Size = new System.Drawing.Size(111, 21);
            this.cboDeliveryTemplate.TabIndex = 1;
            this.cboDeliveryTemplate.SelChange += new System.ComponentModel.CancelEventHandler(this.cboDeliveryTemplate_SelectedIndexChanged);
            // 
            // lblCurrentLayout
            // 
            this.lblCurrentLayout.AutoSize = true;
            this.lblCurrentLayout.Location = new System.Drawing.Point(191, 33);
            this.lblCurrentLayout.Name = "lblCurrentLayout";
            this.lblCurrentLayout.Size = new System.Drawing.Size(79, 13);
            this.lblCurrentLayout.TabIndex = 4;
            this.lblCurrentLayout.Text = "Current Layout:";
            // 
            // txtDeliveryCurrentLayout
            // 
            this.txtDeliveryCurrentLayout.Location = new System.Drawing.Point(273, 30);
            this.txtDeliveryCurrentLayout.Name = "txtDeliveryCurrentLayout";
            this.txtDeliveryCurrentLayout.ReadOnly = true;
            this.txtDeliveryCurrentLayout.Size = new System.Drawing.Size(438, 20);
            this.txtDeliveryCurrentLayout.TabIndex = 5;
            // 
            // btnBrowseDeliveryLayout
            // 
            this.btnBrowseDeliveryLayout.Location = new System.Drawing.Point(717, 28);
            this.btnBrowseDeliveryLayout.Name = "btnBrowseDeliveryLayout";
            this.btnBrowseDeliveryLayout.Size = new System.Drawing.Size(28, 23);
            this.btnBrowseDeliveryLayout.TabIndex = 2;
            this.btnBrowseDeliveryLayout.Text = "...";
            this.btnBrowseDeliveryLayout.UseVisualStyleBackColor = true;
            this.btnBrowseDeliveryLayout.Click += new System.EventHandler(this.btnBrowseDeliveryLayout_Click);
            // 
            // btnDeliverySave
            // 
            this.btnDeliverySave.Location = new System.Drawing.Point(715, 393);
            this.btnDeliverySave.Name = "btnDeliverySave";
            this.btnDeliverySave.Size = new System.Drawing.Size(70, 23);
            this.btnDeliverySave.TabIndex = 3;
            this.btnDeliverySave.Text = "&Save";
            this.btnDeliverySave.UseVisualStyleBackColor = true;
            this.btnDeliverySave.Click += new System.EventHandler(this.btnDeliverySave_Click);
            // 
            // btnDeliveryCancel
            // 
            this.btnDeliveryCancel.Location = new System.Drawing.Point(715, 451);
            this.btnDeliveryCancel.Name = "btnDeliveryCancel";
            this.btnDeliveryCancel.Size = new System.Drawing.Size(70, 23);
            this.btnDeliveryCancel.TabIndex = 5;
            this.btnDeliveryCancel.Text = "&Cancel";
            this.btnDeliveryCancel.UseVisualStyleBackColor = true;
            this.btnDeliveryCancel.Click += new System.EventHandler(this.btnDeliveryCancel_Click);
            // 
            // btnDeliverySaveAs
            // 
            this.btnDeliverySaveAs.Location = new System.Drawing.Point(715, 422);
            this.btnDeliverySaveAs.Name = "btnDeliverySaveAs";
            this.btnDeliverySaveAs.Size = new System.Drawing.Size(70, 23);
            this.btnDeliverySaveAs.TabIndex = 4;
            this.btnDeliverySaveAs.Text = "Save &As...";
            this.btnDeliverySaveAs.UseVisualStyleBackColor = true;
            this.btnDeliverySaveAs.Click += new System.EventHandler(this.btnDeliverySaveAs_Click);
            // 
            // pnlDeliverySplit
            // 
            this.pnlDeliverySplit.AllowDrop = true;
            this.pnlDeliverySplit.BackgroundImage = global::EZCommand.Properties.Resources.DeliverySplit;
            this.pnlDeliverySplit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            this.pnlDeliverySplit.Controls.Add(this.pnlDeliveryDetail);
            this.pnlDeliverySplit.Controls.Add(this.lblSplitSmall);
            this.pnlDeliverySplit.Controls.Add(this.lblSplitMedium);
            this.pnlDeliverySplit.Controls.Add(this.lblSplitBig);
            this.pnlDeliverySplit.Location = new System.Drawing.Point(183, 53);
            this.pnlDeliverySplit.Name = "pnlDeliverySplit";
            this.pnlDeliverySplit.Size = new System.Drawing.Size(528, 420);
            this.pnlDeliverySplit.TabIndex = 0;
            // 
            // pnlDeliveryDetail
            // 
            this.pnlDeliveryDetail.BackgroundImage = global::EZCommand.Properties.Resources.DeliveryDetail;
            this.pnlDeliveryDetail.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            this.pnlDeliveryDetail.Controls.Add(this.lblDeliveryDetailValue3);
            this.pnlDeliveryDetail.Controls.Add(this.lblDeliveryDetailValue2);
            this.pnlDeliveryDetail.Controls.Add(this.lblDeliveryDetailValue9);
            this.pnlDeliveryDetail.Controls.Add(this.lblDeliveryDetailValue8);
            this.pnlDeliveryDetail.Controls.Add(this.lblDeliveryDetailValue7);
            this.pnlDeliveryDetail.Controls.Add(this.lblDeliveryDetailValue6);
            this.pnlDeliveryDetail.Controls.Add(this.lblDeliveryDetailValue5);
            this.pnlDeliveryDetail.Controls.Add(this.lblDeliveryDetailValue4);
            this.pnlDeliveryDetail.Controls.Add(this.lblDeliveryDetailValue1);
            this.pnlDeliveryDetail.Controls.Add(this.lblDeliveryDetail8);
            this.pnlDeliveryDetail.Controls.Add(this.lblDeliveryDetail9);
            this.pnlDeliveryDetail.Controls.Add(this.lblDeliveryDetail2);
            this.pnlDeliveryDetail.Controls.Add(this.lblDeliveryDetail3);
            this.pnlDeliveryDetail.Controls.Add(this.lblDeliveryDetail4);
            this.pnlDeliveryDetail.Controls.Add(this.lblDeliveryDetail5);
            this.pnlDeliveryDetail.Controls.Add(this.lblDeliveryDetail6);
            this.pnlDeliveryDetail.Controls.Add(this.lblDeliveryDetail7);
            this.pnlDeliveryDetail.Controls.Add(this.lblDeliveryDetail1);
            this.pnlDeliveryDetail.Location = new System.Drawing.Point(0, 0);
            this.pnlDeliveryDetail.Name = "pnlDeliveryDetail";
            this.pnlDeliveryDetail.Size = new System.Drawing.Size(528, 420);
            this.pnlDeliveryDetail.TabIndex = 10;
            // 
            // lblDeliveryDetailValue3
            // 
            this.lblDeliveryDetailValue3.AllowDrop = true;
            this.lblDeliveryDetailValue3.BackColor = System.Drawing.Color.White;
            this.lblDeliveryDetailValue3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.lblDeliveryDetailValue3.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.lblDeliveryDetailValue3.Location = new System.Drawing.Point(141, 254);
            this.lblDeliveryDetailValue3.Name = "lblDeliveryDetailValue3";
            this.lblDeliveryDetailValue3.Size = new System.Drawing.Size(375, 20);
            this.lblDeliveryDetailValue3.TabIndex = 20;
            this.lblDeliveryDetailValue3.TextAlign = System.Drawing.ContentAlignment.TopRight;
            // 
            // lblDeliveryDetailValue2
            // 
            this.lblDeliveryDetailValue2.AllowDrop = true;
            this.lblDeliveryDetailValue2.BackColor = System.Drawing.Color.White;
            this.lblDeliveryDetailValue2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.lblDeliveryDetailValue2.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.lblDeliveryDetailValue2.Location = new System.Drawing.Point(141, 234);
            this.lblDeliveryDetailValue2.Name = "lblDeliveryDetailValue2";
            this.lblDeliveryDetailValue2.Size = new System.Drawing.Size(375, 20);
            this.lblDeliveryDetailValue2.TabIndex = 19;
            this.lblDeliveryDetailValue2.TextAlign = System.Drawing.ContentAlignment.TopRight;
            // 
            // lblDeliveryDetailValue9
            // 
            this.lblDeliveryDetailValue9.AllowDrop = true;
            this.lblDeliveryDetailValue9.BackColor = System.Drawing.Color.White;
            this.lblDeliveryDetailValue9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.lblDeliveryDetailValue9.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.lblDeliveryDetailValue9.Location = new System.Drawing.Point(141, 374);
            this.lblDeliveryDetailValue9.Name = "lblDeliveryDetailValue9";
            this.lblDeliveryDetailValue9.Size = new System.Drawing.Size(375, 20);
            this.lblDeliveryDetailValue9.TabIndex = 18;
            this.lblDeliveryDetailValue9.TextAlign = System.Drawing.ContentAlignment.TopRight;
            // 
            // lblDeliveryDetailValue8
            // 
            this.lblDeliveryDetailValue8.AllowDrop = true;
            this.lblDeliveryDetailValue8.BackColor = System.Drawing.Color.White;
            this.lblDeliveryDetailValue8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.lblDeliveryDetailValue8.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.lblDeliveryDetailValue8.Location = new System.Drawing.Point(141, 354);
            this.lblDeliveryDetailValue8.Name = "lblDeliveryDetailValue8";
            this.lblDeliveryDetailValue8.Size = new System.Drawing.Size(375, 20);
            this.lblDeliveryDetailValue8.TabIndex = 17;
            this.lblDeliveryDetailValue8.TextAlign = System.Drawing.ContentAlignment.TopRight;
            // 
            // lblDeliveryDetailValue7
            // 
            this.lblDeliveryDetailValue7.AllowDrop = true;
            this.lblDeliveryDetailValue7.BackColor = System.Drawing.Color.White;
            this.lblDeliveryDetailValue7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.lblDeliveryDetailValue7.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.lblDeliveryDetailValue7.Location = new System.Drawing.Point(141, 334);
            this.lblDeliveryDetailValue7.Name = "lblDeliveryDetailValue7";
            this.lblDeliveryDetailValue7.Size = new System.Drawing.Size(375, 20);
            this.lblDeliveryDetailValue7.TabIndex = 16;
            this.lblDeliveryDetailValue7.TextAlign = System.Drawing.ContentAlignment.TopRight;
            // 
            // lblDeliveryDetailValue6
            // 
            this.lblDeliveryDetailValue6.AllowDrop = true;
            this.lblDeliveryDetailValue6.BackColor = System.Drawing.Color.White;
            this.lblDeliveryDetailValue6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.lblDeliveryDetailValue6.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.lblDeliveryDetailValue6.Location = new System.Drawing.Point(141, 314);
            this.lblDeliveryDetailValue6.Name = "lblDeliveryDetailValue6";
            this.lblDeliveryDetailValue6.Size = new System.Drawing.Size(375, 20);
            this.lblDeliveryDetailValue6.TabIndex = 15;
            this.lblDeliveryDetailValue6.TextAlign = System.Drawing.ContentAlignment.TopRight;
            // 
            // lblDeliveryDetailValue5
            // 
            this.lblDeliveryDetailValue5.AllowDrop = true;
            this.lblDeliveryDetailValue5.BackColor = System.Drawing.Color.White;
            this.lblDeliveryDetailValue5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.lblDeliveryDetailValue5.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.lblDeliveryDetailValue5.Location = new System.Drawing.Point(141, 294);
            this.lblDeliveryDetailValue5.Name = "lblDeliveryDetailValue5";
            this.lblDeliveryDetailValue5.Size = new System.Drawing.Size(375, 20);
            this.lblDeliveryDetailValue5.TabIndex = 14;
            this.lblDeliveryDetailValue5.TextAlign = System.Drawing.ContentAlignment.TopRight;
            // 
            // lblDeliveryDetailValue4
            // 
            this.lblDeliveryDetailValue4.AllowDrop = true;
            this.lblDeliveryDetailValue4.BackColor = System.Drawing.Color.White;
            this.lblDeliveryDetailValue4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.lblDeliveryDetailValue4.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.lblDeliveryDetailValue4.Location = new System.Drawing.Point(141, 274);
            this.lblDeliveryDetailValue4.Name = "lblDeliveryDetailValue4";
            this.lblDeliveryDetailValue4.Size = new System.Drawing.Size(375, 20);
            this.lblDeliveryDetailValue4.TabIndex = 13;
            this.lblDeliveryDetailValue4.TextAlign = System.Drawing.ContentAlignment.TopRight;
            // 
            // lblDeliveryDetailValue1
            // 
            this.lblDeliveryDetailValue1.AllowDrop = true;
            this.lblDeliveryDetailValue1.BackColor = System.Drawing.Color.White;
            this.lblDeliveryDetailValue1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.lblDeliveryDetailValue1.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.lblDeliveryDetailValue1.Location = new System.Drawing.Point(141, 214);
            this.lblDeliveryDetailValue1.Name = "lblDeliveryDetailValue1";
            this.lblDeliveryDetailValue1.Size = new System.Drawing.Size(375, 20);
            this.lblDeliveryDetailValue1.TabIndex = 12;
            this.lblDeliveryDetailValue1.TextAlign = System.Drawing.ContentAlignment.TopRight;
            // 
            // lblDeliveryDetail8
            // 
            this.lblDeliveryDetail8.AllowDrop = true;
            this.lblDeliveryDetail8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.lblDeliveryDetail8.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.lblDeliveryDetail8.Location = new System.Drawing.Point(33, 354);
            this.lblDeliveryDetail8.Name = "lblDeliveryDetail8";
            this.lblDeliveryDetail8.Size = new System.Drawing.Size(105, 20);
            this.lblDeliveryDetail8.TabIndex = 11;
            this.lblDeliveryDetail8.Text = "Drop Here";
            this.lblDeliveryDetail8.TextAlign = System.Drawing.ContentAlignment.TopRight;
            // 
            // lblDeliveryDetail9
            // 
            this.lblDeliveryDetail9.AllowDrop = true;
            this.lblDeliveryDetail9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.lblDeliveryDetail9.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.lblDeliveryDetail9.Location = new System.Drawing.Point(33, 374);
            this.lblDeliveryDetail9.Name = "lblDeliveryDetail9";
            this.lblDeliveryDetail9.Size = new System.Drawing.Size(105, 20);
            this.lblDeliveryDetail9.TabIndex = 10;
            this.lblDeliveryDetail9.Text = "Drop Here";
            this.lblDeliveryDetail9.TextAlign = System.Drawing.ContentAlignment.TopRight;
            // 
            // lblDeliveryDetail2
            // 
            this.lblDeliveryDetail2.AllowDrop = true;
            this.lblDeliveryDetail2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.lblDeliveryDetail2.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.lblDeliveryDetail2.Location = new System.Drawing.Point(33, 234);
            this.lblDeliveryDetail2.Name = "lblDeliveryDetail2";
            this.lblDeliveryDetail2.Size = new System.Drawing.Size(105, 20);
            this.lblDeliveryDetail2.TabIndex = 9;
            this.lblDeliveryDetail2.Text = "Drop Here";
            this.lblDeliveryDetail2.TextAlign = System.Drawing.ContentAlignment.TopRight;
            // 
            // lblDeliveryDetail3
            // 
            this.lblDeliveryDetail3.AllowDrop = true;
            this.lblDeliveryDetail3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.lblDeliveryDetail3.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.lblDeliveryDetail3.Location = new System.Drawing.Point(33, 254);
            this.lblDeliveryDetail3.Name = "lblDeliveryDetail3";
            this.lblDeliveryDetail3.Size = new System.Drawing.Size(105, 20);
            this.lblDeliveryDetail3.TabIndex = 8;
            this.lblDeliveryDetail3.Text = "Drop Here";
            this.lblDeliveryDetail3.TextAlign = System.Drawing.ContentAlignment.TopRight;
            // 
            // lblDeliveryDetail4
            // 
            this.lblDeliveryDetail4.AllowDrop = true;
            this.lblDeliveryDetail4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.lblDeliveryDetail4.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.lblDeliveryDetail4.Location = new System.Drawing.Point(33, 274);
            this.lblDeliveryDetail4.Name = "lblDeliveryDetail4";
            this.lblDeliveryDetail4.Size = new System.Drawing.Size(105, 20);
            this.lblDeliveryDetail4.TabIndex = 7;
            this.lblDeliveryDetail4.Text = "Drop Here";
            this.lblDeliveryDetail4.TextAlign = System.Drawing.ContentAlignment.TopRight;
            // 
            // lblDeliveryDetail5
            // 
            this.lblDeliveryDetail5.AllowDrop = true;
            this.lblDeliveryDetail5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.lblDeliveryDetail5.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.lblDeliveryDetail5.Location = new System.Drawing.Point(33, 294);
            this.lblDeliveryDetail5.Name = "lblDeliveryDetail5";
            this.lblDeliveryDetail5.Size = new System.Drawing.Size(105, 20);
            this.lblDeliveryDetail5.TabIndex = 6;
            this.lblDeliveryDetail5.Text = "Drop Here";
            this.lblDeliveryDetail5.TextAlign = System.Drawing.ContentAlignment.TopRight;
            // 
            // lblDeliveryDetail6
            // 
            this.lblDeliveryDetail6.AllowDrop = true;
            this.lblDeliveryDetail6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.lblDeliveryDetail6.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.lblDeliveryDetail6.Location = new System.Drawing.Point(33, 314);
            this.lblDeliveryDetail6.Name = "lblDeliveryDetail6";
            this.lblDeliveryDetail6.Size = new System.Drawing.Size(105, 20);
            this.lblDeliveryDetail6.TabIndex = 5;
            this.lblDeliveryDetail6.Text = "Drop Here";
            this.lblDeliveryDetail6.TextAlign = System.Drawing.ContentAlignment.TopRight;
            // 
            // lblDeliveryDetail7
            // 
            this.lblDeliveryDetail7.AllowDrop = true;
            this.lblDeliveryDetail7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.lblDeliveryDetail7.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.lblDeliveryDetail7.Location = new System.Drawing.Point(33, 334);
            this.lblDeliveryDetail7.Name = "lblDeliveryDetail7";
            this.lblDeliveryDetail7.Size = new System.Drawing.Size(105, 20);
            this.lblDeliveryDetail7.TabIndex = 4;
            this.lblDeliveryDetail7.Text = "Drop Here";
            this.lblDeliveryDetail7.TextAlign = System.Drawing.ContentAlignment.TopRight;
            // 
            // lblDeliveryDetail1
            // 
            this.lblDeliveryDetail1.AllowDrop = true;
            this.lblDeliveryDetail1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.lblDeliveryDetail1.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.lblDeliveryDetail1.Location = new System.Drawing.Point(33, 214);
            this.lblDeliveryDetail1.Name = "lblDeliveryDetail1";
            this.lblDeliveryDetail1.Size = new System.Drawing.Size(105, 20);
            this.lblDeliveryDetail1.TabIndex = 3;
            this.lblDeliveryDetail1.Text = "Drop Here";
            this.lblDeliveryDetail1.TextAlign = System.Drawing.ContentAlignment.TopRight;
            // 
            // lblSplitSmall
            // 
            this.lblSplitSmall.AllowDrop = true;
            this.lblSplitSmall.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.lblSplitSmall.Font = new System.Drawing.Font("Microsoft Sans Serif", 14.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.lblSplitSmall.Location = new System.Drawing.Point(24, 371);
            this.lblSplitSmall.Name = "lblSplitSmall";
            this.lblSplitSmall.Size = new System.Drawing.Size(109, 24);
            this.lblSplitSmall.TabIndex = 2;
            this.lblSplitSmall.Text = "Drop Here";
            this.lblSplitSmall.TextAlign = System.Drawing.ContentAlignment.TopRight;
            // 
            // lblSplitMedium
            // 
            this.lblSplitMedium.AllowDrop = true;
            this.lblSplitMedium.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.lblSplitMedium.Font = new System.Drawing.Font("Microsoft Sans Serif", 24F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.lblSplitMedium.Location = new System.Drawing.Point(24, 326);
            this.lblSplitMedium.Name = "lblSplitMedium";
            this.lblSplitMedium.Size = new System.Drawing.Size(498, 35);
            this.lblSplitMedium.TabIndex = 1;
            this.lblSplitMedium.Text = "Drop Here";
            this.lblSplitMedium.TextAlign = System.Drawing.ContentAlignment.TopRight;
            // 
            // lblSplitBig
            // 
            this.lblSplitBig.AllowDrop = true;
            this.lblSplitBig.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.lblSplitBig.Font = new System.Drawing.Font("Microsoft Sans Serif", 65.24999F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.lblSplitBig.Location = new System.Drawing.Point(24, 199);
            this.lblSplitBig.Name = "lblSplitBig";
            this.lblSplitBig.Size = new System.Drawing.Size(498, 120);
            this.lblSplitBig.TabIndex = 0;
            this.lblSplitBig.Text = "Drop Here";
            this.lblSplitBig.TextAlign = System.Drawing.ContentAlignment.TopRight;
            // 
            // uclFieldTreeView1
            // 
            this.uclFieldTreeView1.Dock = System.Windows.Forms.DockStyle.Left;
            this.uclFieldTreeView1.Location = new System.Drawing.Point(0, 0);
            this.uclFieldTreeView1.Name = "uclFieldTreeView1";
            this.uclFieldTreeView1.Size = new System.Drawing.Size(180, 476);
            this.uclFieldTreeView1.TabIndex = 0;
            this.uclFieldTreeView1.WMRequirement = "";
            this.uclFieldTreeView1.WMRequirementName = "";
            // 
            // uclDeliveryDisplay
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.Controls.Add(this.btnDeliverySaveAs);
            this.Controls.Add(this.btnDeliveryCancel);
            this.Controls.Add(this.btnDeliverySave);
            this.Controls.Add(this.btnBrowseDeliveryLayout);
            this.Controls.Add(this.txtDeliveryCurrentLayout);
            this.Controls.Add(this.lblCurrentLayout);
            this.Controls.Add(this.cboDeliveryTemplate);
            this.Controls.Add(this.lblSelectTemplate);
            this.Controls.Add(this.pnlDeliverySplit);
            this.Controls.Add(this.uclFieldTreeView1);
            this.Name = "uclDeliveryDisplay";
            this.Size = new System.Drawing.Size(789, 476);
            this.pnlDeliverySplit.ResumeLayout(false);
            this.pnlDeliveryDetail.ResumeLayout(false);
            this.ResumeLayout(false);
            this.PerformLayout();
        }
    }
}
