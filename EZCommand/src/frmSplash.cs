/*
 * Builds a borderless, topmost white window centred on the screen with three labels, then fills
 * the name and version labels from shared application values.
 */
using System;
using System.Drawing;
using System.Windows.Forms;
using SystemFrameworkCS;

namespace EZCommand
{
    /// <summary>
    /// Borderless window shown while the main form is built: the application's name and version.
    /// </summary>
    public class frmSplash : Form
    {
        private Label lblProduct;
        private Label lblVersion;
        private Label lblLoading;

        public frmSplash()
        {
            // This must run before the two assignments below, because it creates the labels they
            // write to.
            InitializeComponent();
            lblProduct.Text = clsVariablesCS._strApplicationName;
            lblVersion.Text = "Version " + Application.ProductVersion;
        }

        private void InitializeComponent()
        {
            this.lblProduct = new Label();
            this.lblVersion = new Label();
            this.lblLoading = new Label();
            this.SuspendLayout();
            this.lblProduct.Font = new Font(this.Font.FontFamily, 20F, FontStyle.Bold);
            this.lblProduct.Location = new Point(20, 30);
            this.lblProduct.Size = new Size(320, 40);
            this.lblVersion.Location = new Point(22, 80);
            this.lblVersion.Size = new Size(320, 20);
            this.lblLoading.Location = new Point(22, 130);
            this.lblLoading.Size = new Size(320, 20);
            this.lblLoading.Text = "Loading...";
            this.ClientSize = new Size(360, 170);
            this.Controls.AddRange(new Control[] { this.lblProduct, this.lblVersion, this.lblLoading });
            this.BackColor = Color.White;
            this.FormBorderStyle = FormBorderStyle.None;
            this.ShowInTaskbar = false;
            this.StartPosition = FormStartPosition.CenterScreen;
            this.TopMost = true;
            this.ResumeLayout(false);
        }
    }
}
