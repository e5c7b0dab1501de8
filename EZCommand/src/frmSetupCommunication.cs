/*
 * Builds the dialog's controls, then fills them from the registry so the user sees the link
 * currently stored. The two radio buttons share one handler that enables only the group box for
 * the chosen link type. OK checks that the chosen type is complete, then writes IPConfig plus only
 * that type's values, so the other type's stored values stay as they were. Cancel closes without
 * writing anything.
 */
using System;
using System.Drawing;
using System.IO.Ports;
using System.Windows.Forms;
using Microsoft.Win32;
using NLog;

namespace EZCommand
{
    /// <summary>
    /// Tools->Setup Communication: the link to the LCR that LCRComm reads from the registry. Serial:
    /// port, baud rate, transmit enable, timeout and retries (HKCU\Software\MiveRix\LCR\Environment);
    /// IP: the local port and the network address and port of the register (HKCU\Software\MiveRix\LCP).
    /// IPConfig in the LCP key says which one is used (0 serial, 1 IP).
    /// </summary>
    public class frmSetupCommunication : Form
    {
        private const string LCP_KEY = "Software\\MiveRix\\LCP";
        private const string ENVIRONMENT_KEY = "Software\\MiveRix\\LCR\\Environment";
        /// <summary>
        /// The order of this array sets the cboBaud item indexes: LoadSettings maps a stored rate
        /// to an index with Array.IndexOf, and btnOK_Click maps the index back. For example, 19200
        /// gives index 2, while a rate not in the list gives -1, which leaves no item selected.
        /// </summary>
        private static readonly int[] BAUD_RATES = { 115200, 57600, 19200, 9600, 4800, 2400 };

        private RadioButton rdoSerial;
        private RadioButton rdoIP;
        private GroupBox gbxSerial;
        private Label lblPortName;
        private ComboBox cboPortName;
        private Label lblBaud;
        private ComboBox cboBaud;
        private CheckBox chkTxEnable;
        private Label lblTimeout;
        private NumericUpDown nudTimeout;
        private Label lblRetries;
        private NumericUpDown nudRetries;
        private GroupBox gbxIP;
        private Label lblIPPort;
        private NumericUpDown nudIPPort;
        private Label lblIPNetworkAddress;
        private TextBox txtIPNetworkAddress;
        private Label lblIPNetworkPort;
        private NumericUpDown nudIPNetworkPort;
        private Button btnOK;
        private Button btnCancel;

        private Logger _log = LogManager.GetCurrentClassLogger();

        public frmSetupCommunication()
        {
            InitializeComponent();
            // Must run after InitializeComponent because it fills controls that are created there.
            LoadSettings();
        }

        private void InitializeComponent()
        {
            this.rdoSerial = new RadioButton();
            this.rdoIP = new RadioButton();
            this.gbxSerial = new GroupBox();
            this.lblPortName = new Label();
            this.cboPortName = new ComboBox();
            this.lblBaud = new Label();
            this.cboBaud = new ComboBox();
            this.chkTxEnable = new CheckBox();
            this.lblTimeout = new Label();
            this.nudTimeout = new NumericUpDown();
            this.lblRetries = new Label();
            this.nudRetries = new NumericUpDown();
            this.gbxIP = new GroupBox();
            this.lblIPPort = new Label();
            this.nudIPPort = new NumericUpDown();
            this.lblIPNetworkAddress = new Label();
            this.txtIPNetworkAddress = new TextBox();
            this.lblIPNetworkPort = new Label();
            this.nudIPNetworkPort = new NumericUpDown();
            this.btnOK = new Button();
            this.btnCancel = new Button();
            this.SuspendLayout();

            this.rdoSerial.Text = "Serial";
            this.rdoSerial.Location = new Point(12, 12);
            this.rdoSerial.Size = new Size(100, 20);
            this.rdoSerial.CheckedChanged += new EventHandler(this.rdoType_CheckedChanged);
            this.rdoIP.Text = "IP";
            this.rdoIP.Location = new Point(120, 12);
            this.rdoIP.Size = new Size(100, 20);
            this.rdoIP.CheckedChanged += new EventHandler(this.rdoType_CheckedChanged);

            this.gbxSerial.Text = "Serial";
            this.gbxSerial.Location = new Point(12, 40);
            this.gbxSerial.Size = new Size(300, 165);
            this.lblPortName.Text = "Port:";
            this.lblPortName.Location = new Point(10, 25);
            this.lblPortName.Size = new Size(110, 20);
            this.cboPortName.Location = new Point(130, 22);
            this.cboPortName.Size = new Size(150, 21);
            this.lblBaud.Text = "Baud rate:";
            this.lblBaud.Location = new Point(10, 52);
            this.lblBaud.Size = new Size(110, 20);
            this.cboBaud.DropDownStyle = ComboBoxStyle.DropDownList;
            this.cboBaud.Location = new Point(130, 49);
            this.cboBaud.Size = new Size(150, 21);
            foreach (int intBaud in BAUD_RATES) this.cboBaud.Items.Add(intBaud.ToString());
            this.chkTxEnable.Text = "Transmit enable";
            this.chkTxEnable.Location = new Point(10, 76);
            this.chkTxEnable.Size = new Size(200, 20);
            this.lblTimeout.Text = "Timeout (ms):";
            this.lblTimeout.Location = new Point(10, 104);
            this.lblTimeout.Size = new Size(110, 20);
            this.nudTimeout.Location = new Point(130, 101);
            this.nudTimeout.Size = new Size(80, 20);
            this.nudTimeout.Maximum = 32767;
            this.lblRetries.Text = "Retries:";
            this.lblRetries.Location = new Point(10, 131);
            this.lblRetries.Size = new Size(110, 20);
            this.nudRetries.Location = new Point(130, 128);
            this.nudRetries.Size = new Size(80, 20);
            this.nudRetries.Maximum = 255;
            this.gbxSerial.Controls.AddRange(new Control[] { this.lblPortName, this.cboPortName, this.lblBaud, this.cboBaud, this.chkTxEnable, this.lblTimeout, this.nudTimeout, this.lblRetries, this.nudRetries });

            this.gbxIP.Text = "IP";
            this.gbxIP.Location = new Point(12, 212);
            this.gbxIP.Size = new Size(300, 110);
            this.lblIPPort.Text = "Local port:";
            this.lblIPPort.Location = new Point(10, 25);
            this.lblIPPort.Size = new Size(110, 20);
            this.nudIPPort.Location = new Point(130, 22);
            this.nudIPPort.Size = new Size(80, 20);
            this.nudIPPort.Maximum = 65535;
            this.lblIPNetworkAddress.Text = "LCR address:";
            this.lblIPNetworkAddress.Location = new Point(10, 52);
            this.lblIPNetworkAddress.Size = new Size(110, 20);
            this.txtIPNetworkAddress.Location = new Point(130, 49);
            this.txtIPNetworkAddress.Size = new Size(150, 20);
            this.lblIPNetworkPort.Text = "LCR port:";
            this.lblIPNetworkPort.Location = new Point(10, 79);
            this.lblIPNetworkPort.Size = new Size(110, 20);
            this.nudIPNetworkPort.Location = new Point(130, 76);
            this.nudIPNetworkPort.Size = new Size(80, 20);
            this.nudIPNetworkPort.Maximum = 65535;
            this.gbxIP.Controls.AddRange(new Control[] { this.lblIPPort, this.nudIPPort, this.lblIPNetworkAddress, this.txtIPNetworkAddress, this.lblIPNetworkPort, this.nudIPNetworkPort });

            this.btnOK.Text = "OK";
            this.btnOK.Location = new Point(156, 332);
            this.btnOK.Size = new Size(75, 23);
            this.btnOK.Click += new EventHandler(this.btnOK_Click);
            this.btnCancel.Text = "Cancel";
            this.btnCancel.DialogResult = DialogResult.Cancel;
            this.btnCancel.Location = new Point(237, 332);
            this.btnCancel.Size = new Size(75, 23);
            this.btnCancel.Click += new EventHandler(this.btnCancel_Click);

            this.AcceptButton = this.btnOK;
            this.CancelButton = this.btnCancel;
            this.ClientSize = new Size(324, 367);
            this.Controls.AddRange(new Control[] { this.rdoSerial, this.rdoIP, this.gbxSerial, this.gbxIP, this.btnOK, this.btnCancel });
            this.Text = "Setup Communication";
            this.FormBorderStyle = FormBorderStyle.FixedDialog;
            this.MaximizeBox = false;
            this.MinimizeBox = false;
            this.ShowInTaskbar = false;
            this.StartPosition = FormStartPosition.CenterParent;
            this.ResumeLayout(false);
        }

        /// <summary>
        /// Fills the dialog from the registry; a value not yet set shows as empty or 0.
        /// </summary>
        private void LoadSettings()
        {
            try
            {
                _log.Debug("START: LoadSettings");

                // cboPortName is not a drop-down list, so a stored port name that is not on this
                // list can still be shown through Text below.
                foreach (string strPort in SerialPort.GetPortNames()) cboPortName.Items.Add(strPort);

                using (RegistryKey rkyLCP = Registry.CurrentUser.OpenSubKey(LCP_KEY))
                {
                    if (rkyLCP != null)
                    {
                        // The default -1 means that only a stored value of exactly 1 selects IP; a
                        // missing key or value leaves IP unchecked, so serial is used.
                        rdoIP.Checked = Convert.ToInt32(rkyLCP.GetValue("IPConfig", -1)) == 1;
                        // Setting a NumericUpDown to a value outside its range throws, and the
                        // catch below then leaves the rest of the fields unfilled.
                        nudIPPort.Value = Convert.ToInt32(rkyLCP.GetValue("IPPort", 0));
                        txtIPNetworkAddress.Text = Convert.ToString(rkyLCP.GetValue("IPNetworkAddress", ""));
                        nudIPNetworkPort.Value = Convert.ToInt32(rkyLCP.GetValue("IPNetworkPort", 0));
                    }
                }
                // Checking one radio fires rdoType_CheckedChanged, which sets the enabled state of
                // both group boxes for the first display.
                rdoSerial.Checked = !rdoIP.Checked;

                using (RegistryKey rkyEnvironment = Registry.CurrentUser.OpenSubKey(ENVIRONMENT_KEY))
                {
                    if (rkyEnvironment != null)
                    {
                        cboPortName.Text = Convert.ToString(rkyEnvironment.GetValue("PortName", ""));
                        // A stored 0 or an unlisted rate gives index -1, so OK later refuses
                        // serial mode until a rate is picked.
                        cboBaud.SelectedIndex = Array.IndexOf(BAUD_RATES, Convert.ToInt32(rkyEnvironment.GetValue("Baud", 0)));
                        // Any nonzero stored value counts as enabled.
                        chkTxEnable.Checked = Convert.ToInt32(rkyEnvironment.GetValue("TxEnable", 0)) != 0;
                        nudTimeout.Value = Convert.ToInt32(rkyEnvironment.GetValue("Timeout", 0));
                        nudRetries.Value = Convert.ToInt32(rkyEnvironment.GetValue("Retries", 0));
                    }
                }
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: LoadSettings");
            }
        }

        /// <summary>
        /// Both radios are wired here, so this runs for the one being unchecked and for the one
        /// being checked; both runs read the current state.
        /// </summary>
        private void rdoType_CheckedChanged(object sender, EventArgs e)
        {
            gbxSerial.Enabled = rdoSerial.Checked;
            gbxIP.Enabled = rdoIP.Checked;
        }

        /// <summary>
        /// Writes the chosen link to the registry and closes; an incomplete serial or IP setting is
        /// refused with a message.
        /// </summary>
        private void btnOK_Click(object sender, EventArgs e)
        {
            try
            {
                _log.Debug("START: btnOK_Click");

                // This check guarantees that SelectedIndex is at least 0 before BAUD_RATES is
                // indexed below.
                if (rdoSerial.Checked && (cboPortName.Text.Trim() == "" || cboBaud.SelectedIndex < 0))
                {
                    MessageBox.Show("Enter the serial port and baud rate.", "EZCommand");
                    return;
                }
                if (rdoIP.Checked && txtIPNetworkAddress.Text.Trim() == "")
                {
                    MessageBox.Show("Enter the address of the LCR.", "EZCommand");
                    return;
                }

                // CreateSubKey opens the key, or creates it if it does not exist yet. IPConfig is
                // written in both modes, so a switch back to serial takes effect even though the
                // IP values are kept.
                using (RegistryKey rkyLCP = Registry.CurrentUser.CreateSubKey(LCP_KEY))
                {
                    rkyLCP.SetValue("IPConfig", rdoIP.Checked ? 1 : 0, RegistryValueKind.DWord);
                    if (rdoIP.Checked)
                    {
                        rkyLCP.SetValue("IPPort", (int)nudIPPort.Value, RegistryValueKind.DWord);
                        rkyLCP.SetValue("IPNetworkAddress", txtIPNetworkAddress.Text.Trim(), RegistryValueKind.String);
                        rkyLCP.SetValue("IPNetworkPort", (int)nudIPNetworkPort.Value, RegistryValueKind.DWord);
                    }
                }

                // Serial values are written only in serial mode, so the stored serial settings
                // survive while IP is in use.
                if (rdoSerial.Checked)
                {
                    using (RegistryKey rkyEnvironment = Registry.CurrentUser.CreateSubKey(ENVIRONMENT_KEY))
                    {
                        rkyEnvironment.SetValue("PortName", cboPortName.Text.Trim(), RegistryValueKind.String);
                        rkyEnvironment.SetValue("Baud", BAUD_RATES[cboBaud.SelectedIndex], RegistryValueKind.DWord);
                        rkyEnvironment.SetValue("TxEnable", chkTxEnable.Checked ? 1 : 0, RegistryValueKind.DWord);
                        rkyEnvironment.SetValue("Timeout", (int)nudTimeout.Value, RegistryValueKind.DWord);
                        rkyEnvironment.SetValue("Retries", (int)nudRetries.Value, RegistryValueKind.DWord);
                    }
                }

                this.Close();
            }
            catch (Exception ex)
            {
                // On failure the dialog stays open, so the user can correct the entries or cancel.
                _log.ErrorException(ex.Message, ex);
                MessageBox.Show("The communication settings could not be saved: " + ex.Message, "EZCommand");
            }
            finally
            {
                _log.Debug("END: btnOK_Click");
            }
        }

        private void btnCancel_Click(object sender, EventArgs e)
        {
            this.Close();
        }
    }
}
