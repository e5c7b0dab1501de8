/*
 * Keeps the range and the step total in fields guarded by a lock, so the job's thread can update
 * them while the UI thread copies them into the bar. ShowProgress reposts itself to the UI thread
 * once the handle exists. OperationComplete records completion so that OnShown can close a dialog
 * whose job finished before it appeared.
 */
using System;
using System.Drawing;
using System.Windows.Forms;
namespace SystemFrameworkCS {
    /// <summary>
    /// Modal progress dialog for a job that runs on another thread. The job steps the bar and calls
    /// OperationComplete when it ends, which closes the dialog; Cancel raises EventUserCancel and
    /// leaves closing to the job.
    /// </summary>
    public class frmProgress : Form {
        public delegate void dlgEventUserCancel();
        public event dlgEventUserCancel EventUserCancel;

        private Label lblHeading;
        private Label lblMessage;
        private ProgressBar pgbProgress;
        private Button btnCancel;

        private Control _ctlOwner;
        private object _objLock = new object();
        private bool _blnComplete = false;
        private int _intRange = 0;
        private int _intValue = 0;

        public frmProgress(Control ctlOwner, string strTitle, string strHeading, string strMessage, int intRange, bool blnAllowCancel) {
            InitializeComponent();
            _ctlOwner = ctlOwner;
            this.Text = strTitle;
            lblHeading.Text = strHeading;
            lblMessage.Text = strMessage;
            btnCancel.Visible = blnAllowCancel;
            SetRange(intRange);
        }

        private void InitializeComponent() {
            this.lblHeading = new Label();
            this.lblMessage = new Label();
            this.pgbProgress = new ProgressBar();
            this.btnCancel = new Button();
            this.SuspendLayout();
            this.lblHeading.Font = new Font(this.Font, FontStyle.Bold);
            this.lblHeading.Location = new Point(12, 9);
            this.lblHeading.Size = new Size(360, 20);
            this.lblMessage.Location = new Point(12, 32);
            this.lblMessage.Size = new Size(360, 20);
            this.pgbProgress.Location = new Point(12, 58);
            this.pgbProgress.Size = new Size(360, 22);
            this.btnCancel.Location = new Point(297, 90);
            this.btnCancel.Size = new Size(75, 23);
            this.btnCancel.Text = "Cancel";
            this.btnCancel.Click += new EventHandler(this.btnCancel_Click);
            this.ClientSize = new Size(384, 122);
            this.Controls.AddRange(new Control[] { this.lblHeading, this.lblMessage, this.pgbProgress, this.btnCancel });
            this.FormBorderStyle = FormBorderStyle.FixedDialog;
            this.ControlBox = false;
            this.ShowInTaskbar = false;
            this.StartPosition = FormStartPosition.Manual;
            this.ResumeLayout(false);
        }

        public void SetRange(int intRange) {
            lock (_objLock) _intRange = intRange;
            ShowProgress();
        }

        public void ProgressStep() {
            ProgressStepCount(1);
        }

        public void ProgressStepCount(int intCount) {
            lock (_objLock) _intValue += intCount;
            ShowProgress();
        }

        /// <summary>
        /// Closes the dialog, also when the job ends before the dialog is shown (OnShown closes it
        /// then: closed before its modal loop starts, Mono disposes the form and ShowDialog throws).
        /// </summary>
        public void OperationComplete() {
            lock (_objLock) {
                _blnComplete = true;
                // The dialog is not showing yet, so OnShown will read the flag and close it.
                if (!IsHandleCreated || !Visible) return;
            }
            if (InvokeRequired) BeginInvoke(new MethodInvoker(Close));
            else Close();
        }

        private void ShowProgress() {
            // Before the handle exists, InvokeRequired is false, so the constructor's SetRange
            // writes the bar directly. Calls from the job's thread after that are queued with
            // BeginInvoke.
            if (IsHandleCreated && InvokeRequired) {
                BeginInvoke(new MethodInvoker(ShowProgress));
                return;
            }
            lock (_objLock) {
                // A negative range shows as an empty bar, and a total past the range holds at the
                // maximum: range 10 with 12 steps shows 10.
                pgbProgress.Maximum = Math.Max(_intRange, 0);
                pgbProgress.Value = Math.Min(_intValue, pgbProgress.Maximum);
            }
        }

        protected override void OnLoad(EventArgs e) {
            // Centred over the control that started the job.
            if (_ctlOwner != null) {
                Rectangle rctOwner = _ctlOwner.RectangleToScreen(_ctlOwner.ClientRectangle);
                // For example, a 400×300 owner at screen point 100,100 and a dialog 400 wide and
                // 160 high place the dialog at 100,170.
                this.Location = new Point(rctOwner.Left + (rctOwner.Width - this.Width) / 2, rctOwner.Top + (rctOwner.Height - this.Height) / 2);
            }
            base.OnLoad(e);
        }

        protected override void OnShown(EventArgs e) {
            base.OnShown(e);
            ShowProgress();
            lock (_objLock) {
                // Covers a job that called OperationComplete before the dialog was visible.
                if (_blnComplete) Close();
            }
        }

        private void btnCancel_Click(object sender, EventArgs e) {
            // Disabled so that one press raises EventUserCancel only once.
            btnCancel.Enabled = false;
            if (EventUserCancel != null) EventUserCancel();
        }
    }
}
