using System;
using System.Drawing;
using System.Windows.Forms;
using NLog;
using SystemFrameworkCS;

namespace LCRLoader
{
    /// <summary>
    /// The LCR++ page of the flash tab: shows the serial link the register is flashed over, as set
    /// in Tools->Setup Communication, and reports it on the status bar when the page is chosen.
    /// </summary>
    public class uclLCRLoader : UserControl
    {
        public delegate void dlgStatus(string strStatusText, bool blnWaitCursor, bool blnUpdateStatusBar, bool blnError);
        public event dlgStatus UpdateStatus;

        private Label lblTitle;
        private Label lblPort;
        private Logger _log = LogManager.GetCurrentClassLogger();

        public uclLCRLoader()
        {
            InitializeComponent();
        }

        private void InitializeComponent()
        {
            this.lblTitle = new Label();
            this.lblPort = new Label();
            this.SuspendLayout();
            this.lblTitle.Font = new Font(this.Font, FontStyle.Bold);
            this.lblTitle.Location = new Point(12, 12);
            this.lblTitle.Size = new Size(500, 20);
            this.lblTitle.Text = "LCR++ Loader";
            this.lblPort.Location = new Point(12, 40);
            this.lblPort.Size = new Size(500, 20);
            this.Controls.AddRange(new Control[] { this.lblTitle, this.lblPort });
            this.Name = "uclLCRLoader";
            this.Size = new Size(777, 418);
            this.ResumeLayout(false);
        }

        public void Activate()
        {
            string strPortName = "";
            byte bytBaud = 0;
            byte bytTxEnable = 0;
            byte bytRetries = 0;
            ushort intTimeout = 0;
            int[] intBaudArray = { 115200, 57600, 19200, 9600, 4800, 2400 };

            try
            {
                _log.Debug("START: Activate");

                if (clsVariablesCS._clsLCRComm.LCPGetCommTypeSetting() != LCRComm.LCRComm.COMMUNICATION_TYPE.SERIAL_COMMUNICATION)
                {
                    lblPort.Text = "No serial link is set up.";
                }
                else
                {
                    clsVariablesCS._clsLCRComm.LCPGetSerialCommSettings(ref strPortName, ref bytBaud, ref bytTxEnable, ref bytRetries, ref intTimeout);
                    lblPort.Text = "Serial port " + strPortName + " at " + intBaudArray[bytBaud].ToString() + " baud";
                }

                if (UpdateStatus != null) UpdateStatus("LCR++ loader: " + lblPort.Text, false, false, false);
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: Activate");
            }
        }
    }
}
