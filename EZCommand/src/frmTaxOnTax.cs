using System;
using System.Drawing;
using System.Windows.Forms;

namespace EZCommand
{
    /// <summary>
    /// Dialog holding the tax on tax check boxes of one tax ID; the control's own Save and Cancel
    /// buttons close it.
    /// </summary>
    public class frmTaxOnTax : Form
    {
        public uclTaxOnTax _uclTaxOnTax;

        public frmTaxOnTax()
        {
            InitializeComponent();
        }

        private void InitializeComponent()
        {
            this._uclTaxOnTax = new uclTaxOnTax();
            this.SuspendLayout();
            this._uclTaxOnTax.Location = new Point(0, 0);
            this._uclTaxOnTax.Name = "_uclTaxOnTax";
            this.ClientSize = this._uclTaxOnTax.Size;
            this.Controls.Add(this._uclTaxOnTax);
            this.Text = "Tax on Tax";
            this.FormBorderStyle = FormBorderStyle.FixedDialog;
            this.MaximizeBox = false;
            this.MinimizeBox = false;
            this.ShowInTaskbar = false;
            this.StartPosition = FormStartPosition.CenterParent;
            this.ResumeLayout(false);
        }
    }
}
