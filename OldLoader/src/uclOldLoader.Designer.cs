namespace OldLoader
{
    partial class uclOldLoader
    {
        /// <summary> 
        /// Required designer variable.
        /// </summary>
        private System.ComponentModel.IContainer components = null;

        /// <summary> 
        /// Clean up any resources being used.
        /// </summary>
        /// <param name="disposing">true if managed resources should be disposed; otherwise, false.</param>
        protected override void Dispose(bool disposing)
        {
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        #region Component Designer generated code

        /// <summary> 
        /// Required method for Designer support - do not modify 
        /// the contents of this method with the code editor.
        /// </summary>
        private void InitializeComponent()
        {
            this.lblTitle = new System.Windows.Forms.Label();
            this.btnNext = new System.Windows.Forms.Button();
            this.btnPrevious = new System.Windows.Forms.Button();
            this.wbrOldLoader = new System.Windows.Forms.WebBrowser();
            this.lblSelectBoard = new System.Windows.Forms.Label();
            this.cboSelectBoard = new System.Windows.Forms.ComboBox();
            this.lblFileToFlash = new System.Windows.Forms.Label();
            this.ofdFileToFlash = new System.Windows.Forms.OpenFileDialog();
            this.txtFileToFlash = new System.Windows.Forms.TextBox();
            this.btnBrowse = new System.Windows.Forms.Button();
            this.btnFlashNew = new System.Windows.Forms.Button();
            this.SuspendLayout();
            // 
            // lblTitle
            // 
            this.lblTitle.AutoSize = true;
            this.lblTitle.Font = new System.Drawing.Font("Microsoft Sans Serif", 16F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.lblTitle.Location = new System.Drawing.Point(174, 6);
            this.lblTitle.Name = "lblTitle";
            this.lblTitle.Size = new System.Drawing.Size(335, 26);
            this.lblTitle.TabIndex = 1;
            this.lblTitle.Text = "Flash LectroCount LCR/LCR II";
            // 
            // btnNext
            // 
            this.btnNext.Location = new System.Drawing.Point(603, 430);
            this.btnNext.Name = "btnNext";
            this.btnNext.Size = new System.Drawing.Size(75, 23);
            this.btnNext.TabIndex = 4;
            this.btnNext.Text = "Next >>";
            this.btnNext.UseVisualStyleBackColor = true;
            this.btnNext.Click += new System.EventHandler(this.btnNext_Click);
            // 
            // btnPrevious
            // 
            this.btnPrevious.Location = new System.Drawing.Point(522, 430);
            this.btnPrevious.Name = "btnPrevious";
            this.btnPrevious.Size = new System.Drawing.Size(75, 23);
            this.btnPrevious.TabIndex = 3;
            this.btnPrevious.Text = "<< Previous";
            this.btnPrevious.UseVisualStyleBackColor = true;
            this.btnPrevious.Click += new System.EventHandler(this.btnPrevious_Click);
            // 
            // wbrOldLoader
            // 
            this.wbrOldLoader.Location = new System.Drawing.Point(3, 65);
            this.wbrOldLoader.MinimumSize = new System.Drawing.Size(20, 20);
            this.wbrOldLoader.Name = "wbrOldLoader";
            this.wbrOldLoader.Size = new System.Drawing.Size(677, 359);
            this.wbrOldLoader.TabIndex = 2;
            // 
            // lblSelectBoard
            // 
            this.lblSelectBoard.AutoSize = true;
            this.lblSelectBoard.Location = new System.Drawing.Point(218, 40);
            this.lblSelectBoard.Name = "lblSelectBoard";
            this.lblSelectBoard.Size = new System.Drawing.Size(125, 13);
            this.lblSelectBoard.TabIndex = 6;
            this.lblSelectBoard.Text = "Select Board to Program:";
            this.lblSelectBoard.Visible = false;
            // 
            // cboSelectBoard
            // 
            this.cboSelectBoard.FormattingEnabled = true;
            this.cboSelectBoard.Items.AddRange(new object[] {
            "813902",
            "81547",
            "81547-1"});
            this.cboSelectBoard.Location = new System.Drawing.Point(343, 36);
            this.cboSelectBoard.Name = "cboSelectBoard";
            this.cboSelectBoard.Size = new System.Drawing.Size(121, 21);
            this.cboSelectBoard.TabIndex = 7;
            this.cboSelectBoard.Visible = false;
            this.cboSelectBoard.SelectedIndexChanged += new System.EventHandler(this.cboSelectBoard_SelectedIndexChanged);
            // 
            // lblFileToFlash
            // 
            this.lblFileToFlash.AutoSize = true;
            this.lblFileToFlash.Location = new System.Drawing.Point(55, 40);
            this.lblFileToFlash.Name = "lblFileToFlash";
            this.lblFileToFlash.Size = new System.Drawing.Size(66, 13);
            this.lblFileToFlash.TabIndex = 8;
            this.lblFileToFlash.Text = "File to Flash:";
            // 
            // ofdFileToFlash
            // 
            this.ofdFileToFlash.FileName = "ofdFirmware";
            // 
            // txtFileToFlash
            // 
            this.txtFileToFlash.Enabled = false;
            this.txtFileToFlash.Location = new System.Drawing.Point(122, 37);
            this.txtFileToFlash.Name = "txtFileToFlash";
            this.txtFileToFlash.Size = new System.Drawing.Size(425, 20);
            this.txtFileToFlash.TabIndex = 0;
            // 
            // btnBrowse
            // 
            this.btnBrowse.Enabled = false;
            this.btnBrowse.Location = new System.Drawing.Point(553, 35);
            this.btnBrowse.Name = "btnBrowse";
            this.btnBrowse.Size = new System.Drawing.Size(65, 23);
            this.btnBrowse.TabIndex = 1;
            this.btnBrowse.Text = "Browse...";
            this.btnBrowse.UseVisualStyleBackColor = true;
            this.btnBrowse.Click += new System.EventHandler(this.btnBrowse_Click);
            // 
            // btnFlashNew
            // 
            this.btnFlashNew.Location = new System.Drawing.Point(441, 430);
            this.btnFlashNew.Name = "btnFlashNew";
            this.btnFlashNew.Size = new System.Drawing.Size(75, 23);
            this.btnFlashNew.TabIndex = 9;
            this.btnFlashNew.Text = "Flash New";
            this.btnFlashNew.UseVisualStyleBackColor = true;
            this.btnFlashNew.Click += new System.EventHandler(this.btnFlashNew_Click);
            // 
            // uclOldLoader
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.Controls.Add(this.btnFlashNew);
            this.Controls.Add(this.btnBrowse);
            this.Controls.Add(this.txtFileToFlash);
            this.Controls.Add(this.lblFileToFlash);
            this.Controls.Add(this.cboSelectBoard);
            this.Controls.Add(this.lblSelectBoard);
            this.Controls.Add(this.wbrOldLoader);
            this.Controls.Add(this.btnPrevious);
            this.Controls.Add(this.btnNext);
            this.Controls.Add(this.lblTitle);
            this.Name = "uclOldLoader";
            this.Size = new System.Drawing.Size(683, 457);
            this.ResumeLayout(false);
            this.PerformLayout();

        }

        #endregion

        private System.Windows.Forms.Label lblTitle;
        private System.Windows.Forms.Button btnNext;
        private System.Windows.Forms.Button btnPrevious;
        private System.Windows.Forms.WebBrowser wbrOldLoader;
        private System.Windows.Forms.Label lblSelectBoard;
        private System.Windows.Forms.ComboBox cboSelectBoard;
        private System.Windows.Forms.Label lblFileToFlash;
        private System.Windows.Forms.OpenFileDialog ofdFileToFlash;
        private System.Windows.Forms.TextBox txtFileToFlash;
        private System.Windows.Forms.Button btnBrowse;
        private System.Windows.Forms.Button btnFlashNew;
    }
}
