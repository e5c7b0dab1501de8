using System;
using System.Drawing;
using System.Windows.Forms;

namespace EZCommand
{
    /// <summary>
    /// Results dialog: a list of lines (e.g. the fields that failed to download) and an OK button.
    /// </summary>
    public class frmMessage : Form
    {
        private ListBox lstMessages;
        private Button btnOK;

        public frmMessage()
        {
            InitializeComponent();
        }

        /// <summary>
        /// Shows or hides the list.
        /// </summary>
        public bool ShowList
        {
            set { lstMessages.Visible = value; }
        }

        /// <summary>
        /// Adds one line at the end of the list.
        /// </summary>
        public string AddListBoxItem
        {
            set { lstMessages.Items.Add(value); }
        }

        /// <summary>
        /// True empties the list.
        /// </summary>
        public bool ClearListBox
        {
            set { if (value) lstMessages.Items.Clear(); }
        }

        private void InitializeComponent()
        {
            this.lstMessages = new ListBox();
            this.btnOK = new Button();
            this.SuspendLayout();
            this.lstMessages.Location = new Point(12, 12);
            this.lstMessages.Size = new Size(460, 238);
            this.lstMessages.HorizontalScrollbar = true;
            this.lstMessages.Visible = false;
            this.btnOK.DialogResult = DialogResult.OK;
            this.btnOK.Location = new Point(397, 260);
            this.btnOK.Size = new Size(75, 23);
            this.btnOK.Text = "OK";
            this.AcceptButton = this.btnOK;
            this.ClientSize = new Size(484, 295);
            this.Controls.AddRange(new Control[] { this.lstMessages, this.btnOK });
            this.FormBorderStyle = FormBorderStyle.FixedDialog;
            this.MaximizeBox = false;
            this.MinimizeBox = false;
            this.ShowInTaskbar = false;
            this.ResumeLayout(false);
        }
    }
}
