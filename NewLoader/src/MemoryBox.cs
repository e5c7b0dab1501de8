/*
 * Builds a five-button question form in code and returns the pressed button's answer from
 * ShowMemoryDialog. Each button's click handler stores its answer and sets DialogResult, which
 * ends the modal loop. Once a call returns YesToAll or NoToAll, every later call on the same
 * instance returns that answer at once for the rest of the instance's life.
 */
using System;
using System.Drawing;
using System.Windows.Forms;

namespace TRSDialogs
{
    public enum MemoryBoxResult
    {
        Yes,
        YesToAll,
        No,
        NoToAll,
        Cancel,
    }

    /// <summary>
    /// A Yes / Yes to All / No / No to All / Cancel question that remembers a "to All" answer:
    /// once one is given, later questions through the same MemoryBox return it without asking.
    /// </summary>
    public class MemoryBox : Form
    {
        private Label lblMessage;
        private FlowLayoutPanel flpButtons;
        private MemoryBoxResult _enmResult = MemoryBoxResult.Cancel;
        private bool _blnRemembered = false;

        public MemoryBox()
        {
            InitializeComponent();
        }

        private void InitializeComponent()
        {
            this.lblMessage = new Label();
            this.flpButtons = new FlowLayoutPanel();
            this.SuspendLayout();
            this.lblMessage.Location = new Point(12, 12);
            this.lblMessage.Size = new Size(436, 48);
            this.flpButtons.FlowDirection = FlowDirection.RightToLeft;
            this.flpButtons.Location = new Point(12, 66);
            this.flpButtons.Size = new Size(436, 30);
            AddButton("Cancel", MemoryBoxResult.Cancel);
            AddButton("No to All", MemoryBoxResult.NoToAll);
            AddButton("No", MemoryBoxResult.No);
            AddButton("Yes to All", MemoryBoxResult.YesToAll);
            AddButton("Yes", MemoryBoxResult.Yes);
            this.ClientSize = new Size(460, 104);
            this.Controls.Add(this.lblMessage);
            this.Controls.Add(this.flpButtons);
            this.FormBorderStyle = FormBorderStyle.FixedDialog;
            this.MaximizeBox = false;
            this.MinimizeBox = false;
            this.ShowInTaskbar = false;
            this.StartPosition = FormStartPosition.CenterParent;
            this.ResumeLayout(false);
        }

        private void AddButton(string strText, MemoryBoxResult enmResult)
        {
            Button btnAnswer = new Button();
            btnAnswer.Text = strText;
            btnAnswer.Size = new Size(80, 23);
            // The handler captures this call's enmResult, so each button keeps its own answer.
            btnAnswer.Click += delegate(object sender, EventArgs e)
            {
                _enmResult = enmResult;
                this.DialogResult = DialogResult.OK;
            };
            this.flpButtons.Controls.Add(btnAnswer);
        }

        public MemoryBoxResult ShowMemoryDialog(string strMessage, string strCaption)
        {
            if (_blnRemembered)
                return _enmResult;

            this.Text = strCaption;
            lblMessage.Text = strMessage;
            // Closing the box with its close button answers Cancel.
            _enmResult = MemoryBoxResult.Cancel;
            // The same form is shown on each call, since closing a form shown with ShowDialog
            // hides it rather than disposing it.
            this.ShowDialog();

            _blnRemembered = (_enmResult == MemoryBoxResult.YesToAll || _enmResult == MemoryBoxResult.NoToAll);
            return _enmResult;
        }
    }
}
