/*
 * Shows a small modal dialog with a message, a check box and one OK button, sized to fit the text.
 * The answer and the check box state are kept in the instance, so one MessageCheckBox must be
 * reused across calls for the suppression to work. Each new instance shows its dialog again.
 */
using System;
using System.Drawing;
using System.Windows.Forms;

namespace Dialogs
{
    /// <summary>
    /// Message box with a "do not show this message again" check box. Once the box is checked,
    /// ShowMemoryDialog no longer shows the message and gives back the answer it remembered.
    /// </summary>
    public class MessageCheckBox
    {
        /// <summary>
        /// Becomes true only when the user ticks the box. From then on, every call returns at once
        /// without building a form.
        /// </summary>
        private bool _blnDontShowAgain = false;
        /// <summary>
        /// Holds the answer from the last dialog shown. It starts as Yes, but a dialog is always
        /// shown before this value is first returned.
        /// </summary>
        private MessageCheckBoxResult _mcrRemembered = MessageCheckBoxResult.Yes;

        public MessageCheckBoxResult ShowMemoryDialog(string strMessage, string strCaption)
        {
            if (_blnDontShowAgain)
            {
                return _mcrRemembered;
            }

            using (Form frmDialog = new Form())
            {
                Label lblMessage = new Label();
                CheckBox chkDontShow = new CheckBox();
                Button btnOK = new Button();

                lblMessage.Text = strMessage;
                lblMessage.Location = new Point(12, 12);
                lblMessage.AutoSize = true;
                chkDontShow.Text = "Do not show this message again";
                chkDontShow.AutoSize = true;
                btnOK.Text = "OK";
                btnOK.DialogResult = DialogResult.OK;
                btnOK.Size = new Size(75, 23);

                frmDialog.Text = strCaption;
                frmDialog.FormBorderStyle = FormBorderStyle.FixedDialog;
                frmDialog.MaximizeBox = false;
                frmDialog.MinimizeBox = false;
                frmDialog.ShowInTaskbar = false;
                frmDialog.StartPosition = FormStartPosition.CenterParent;
                frmDialog.AcceptButton = btnOK;
                frmDialog.Controls.Add(lblMessage);
                frmDialog.Controls.Add(chkDontShow);
                frmDialog.Controls.Add(btnOK);

                // Layout from the label's preferred size. For a 300x40 label, the check box sits
                // at (12,64), OK at (237,90) and the client area is 324x125. Widths under 260 are
                // raised to 260, so a 100-wide text puts OK at x 197 in a 284-wide area.
                Size sizText = lblMessage.PreferredSize;
                chkDontShow.Location = new Point(12, sizText.Height + 24);
                btnOK.Location = new Point(Math.Max(sizText.Width, 260) - 63, sizText.Height + 50);
                frmDialog.ClientSize = new Size(Math.Max(sizText.Width, 260) + 24, sizText.Height + 85);

                // Only OK counts as Yes; closing the window any other way gives No, and that No is
                // what later calls remember if the box was ticked.
                _mcrRemembered = (frmDialog.ShowDialog() == DialogResult.OK) ? MessageCheckBoxResult.Yes : MessageCheckBoxResult.No;
                _blnDontShowAgain = chkDontShow.Checked;
            }

            return _mcrRemembered;
        }
    }
}
