/*
 * Shows the product name, version and company read from Application at construction. OK sets
 * DialogResult.OK and is the accept button, so a click or Enter closes the form when it is shown
 * with ShowDialog.
 */
using System;
using System.Drawing;
using System.Windows.Forms;
namespace SystemFrameworkCS {
    /// <summary>
    /// About box: the application's product name, version and company.
    /// </summary>
    public class frmAbout : Form {
        private Label lblProduct;
        private Label lblVersion;
        private Label lblCompany;
        private Button btnOK;

        public frmAbout() {
            InitializeComponent();
            this.Text = "About " + Application.ProductName;
            lblProduct.Text = Application.ProductName;
            lblVersion.Text = "Version " + Application.ProductVersion;
            lblCompany.Text = Application.CompanyName;
        }

        private void InitializeComponent() {
            this.lblProduct = new Label();
            this.lblVersion = new Label();
            this.lblCompany = new Label();
            this.btnOK = new Button();
            this.SuspendLayout();
            this.lblProduct.Font = new Font(this.Font, FontStyle.Bold);
            this.lblProduct.Location = new Point(12, 12);
            this.lblProduct.Size = new Size(300, 20);
            this.lblVersion.Location = new Point(12, 36);
            this.lblVersion.Size = new Size(300, 20);
            this.lblCompany.Location = new Point(12, 60);
            this.lblCompany.Size = new Size(300, 20);
            this.btnOK.DialogResult = DialogResult.OK;
            this.btnOK.Location = new Point(237, 90);
            this.btnOK.Size = new Size(75, 23);
            this.btnOK.Text = "OK";
            this.AcceptButton = this.btnOK;
            this.ClientSize = new Size(324, 124);
            this.Controls.AddRange(new Control[] { this.lblProduct, this.lblVersion, this.lblCompany, this.btnOK });
            this.FormBorderStyle = FormBorderStyle.FixedDialog;
            this.MaximizeBox = false;
            this.MinimizeBox = false;
            this.ShowInTaskbar = false;
            this.StartPosition = FormStartPosition.CenterParent;
            this.ResumeLayout(false);
        }
    }
}
