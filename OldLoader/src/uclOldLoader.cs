/*
 * Drives a step-by-step wizard that flashes firmware to a board over a serial port. InitializeForm
 * reads the steps from an XML file beside the assembly and sorts them by Order. Next and Previous
 * move _intCount through that array, and LoadCurrentStep shows the step's text and picture in the
 * browser control. Before moving forward, DoActionNext runs the step's ActionNext command: either
 * a connection test that tries 115200 and then 57600 baud and records which one answered, or a
 * download that sends a hex file line by line and needs that earlier connect result.
 * SerialWriteLine blocks the UI thread on a semaphore while the serial receive handler and a
 * one-shot timer, each on its own thread, race to report success or timeout through shared fields.
 */
using System;
using System.ComponentModel;
using System.Data;
using System.Drawing;
using System.IO;
using System.IO.Ports;
using System.Reflection;
using System.Threading;
using System.Windows.Forms;
using LCRComm;
using SystemFrameworkCS;

namespace OldLoader
{
    public partial class uclOldLoader : UserControl
    {
        #region Enums

        /// <summary>
        /// Outcome of the current exchange. SerialWriteLine sets CS_WAIT before sending, the
        /// receive handler or the timer callback sets CS_SUCCESS or CS_IDLE, and SerialWriteLine
        /// reads it after the semaphore is released.
        /// </summary>
        private enum COMM_STATE
        {
            CS_IDLE,
            CS_WAIT,
            CS_SUCCESS
        }

        #endregion

        #region Constants

        /// <summary>
        /// Looked up in the folder of the executing assembly, not the working directory. Without
        /// this file _rowSort stays null, and Next and Previous only disable themselves.
        /// </summary>
        private const string EZ_OLD_LOADER_FILE = "OldLoaderWizard.xml";

        /// <summary>
        /// All timeouts are milliseconds, passed as the due time of the one-shot communication
        /// timer in SerialWriteLine.
        /// </summary>
        private const int COMM_TIMEOUT_CONNECT = 1000;
        private const int COMM_TIMEOUT_PROGRAM = 1000;
        /// <summary>
        /// Also used for the load-preparation command in DownloadFirmware, not only for erase.
        /// </summary>
        private const int COMM_TIMEOUT_ERASE = 3000;
        /// <summary>
        /// Tried first by TestBoardConnection; whichever baud answers sets _bln81547_1 or
        /// _bln813902.
        /// </summary>
        private const int BAUD_81547_1 = 115200;
        private const int BAUD_813902 = 57600;

        /// <summary>
        /// These values are matched exactly, without trimming, against the ActionNext and
        /// ActionPrevious columns of a step row; any other value falls through to the default case
        /// and does nothing.
        /// </summary>
        private const string COMMAND_CONNECT = "CONNECT";
        private const string COMMAND_DOWNLOAD_ERASE = "DOWNLOAD_ERASE";
        private const string COMMAND_DOWNLOAD_NO_ERASE = "DOWNLOAD_NO_ERASE";

        #endregion
        #region Member Variables

        private NLog.Logger _log = NLog.LogManager.GetCurrentClassLogger();

        /// <summary>
        /// Index of the shown step in _rowSort, kept between 0 and Length - 1 by the navigation
        /// handlers.
        /// </summary>
        private int _intCount;
        private string _strExecutionPath = "";
        private DataRow[] _rowSort;
        private DataSet _dstOldLoaderSteps;

        /// <summary>
        /// Text received since the last SerialWriteLine cleared it. The receive handler appends to
        /// it, and DownloadFirmware and the timer callback read it.
        /// </summary>
        private string _strResponse = "";
        /// <summary>
        /// Text whose appearance in _strResponse completes the pending exchange; empty when nothing
        /// is awaited.
        /// </summary>
        private string _strToCheck = "";
        /// <summary>
        /// At most one of these is true after TestBoardConnection, and both are cleared at the
        /// start of each connect attempt.
        /// </summary>
        private bool _bln81547_1;
        private bool _bln813902;
        private COMM_STATE _intState;
        /// <summary>
        /// Holds 1 while SerialWriteLine waits for a reply. The receive handler and the timer each
        /// try to swap it back to 0 with CompareExchange, and only the one that saw 1 releases the
        /// semaphore, so the semaphore is released once per wait.
        /// </summary>
        private int _intWaiting;

        private SerialPort _spt;
        private System.Threading.Timer _tmrCommunication;
        /// <summary>
        /// Created with count 0 and maximum 1, so WaitOne blocks until one of the two callbacks
        /// releases it; a second Release while the count is already 1 would throw
        /// SemaphoreFullException.
        /// </summary>
        private Semaphore _smeCommunication;

        #endregion
        #region Events

        /// <summary>
        /// Raised with progress and error text during downloads and for a missing configuration
        /// file; each raise checks for a subscriber first.
        /// </summary>
        public event dlgStatus UpdateStatus;

        #endregion
        #region Constructors

        /// <summary>
        /// Builds the designer controls and then runs InitializeForm. Any exception is logged and
        /// swallowed, so the control can come up with no steps loaded.
        /// </summary>
        public uclOldLoader()
        {
            try
            {
                _log.Debug("START: uclOldLoader");
                Cursor = Cursors.WaitCursor;
                InitializeComponent();
                InitializeForm();
            }
            catch (Exception objException)
            {
                _log.ErrorException(objException.Message, objException);
            }
            finally
            {
                Cursor = Cursors.Default;
                _log.Debug("END: uclOldLoader");
            }
        }

        ~uclOldLoader()
        {
        }

        /// <summary>
        /// Hides the inherited Dispose and only forwards to it.
        /// </summary>
        public new void Dispose()
        {
            base.Dispose();
        }

        #endregion
        #region Event Handlers

        /// <summary>
        /// Clears the path first, so cancelling the dialog leaves it empty and the download steps
        /// refuse to continue; ofdFileToFlash_FileOk fills it in when a file is accepted.
        /// </summary>
        private void btnBrowse_Click(object sender, EventArgs e)
        {
            try
            {
                _log.Debug("START: btnBrowse_Click");
                txtFileToFlash.Text = "";
                ofdFileToFlash.ShowDialog();
            }
            catch (Exception objException)
            {
                _log.ErrorException(objException.Message, objException);
            }
            finally
            {
                _log.Debug("END: btnBrowse_Click");
            }
        }

        /// <summary>
        /// Runs the current step's ActionNext before moving, so a failed connect or download keeps
        /// the user on the same step. Example with three steps: from index 0 the index becomes 1
        /// and Previous is enabled; from 1 it becomes 2, which reaches Length - 1, so Next is
        /// disabled.
        /// </summary>
        private void btnNext_Click(object sender, EventArgs e)
        {
            try
            {
                _log.Debug("START: btnNext_Click");
                //Check if XML loaded or not
                if (_rowSort == null)
                {
                    // No steps were loaded, so there is nothing to move to.
                    btnNext.Enabled = false;
                    return;
                }

                //Do action before page load
                if (!DoActionNext())
                    return;

                //Determine previous button state
                if (++_intCount >= (_rowSort.Length - 1))
                {
                    // Clamps the index to the last step; with a single step this is 0 and both
                    // buttons end up disabled.
                    _intCount = (_rowSort.Length - 1);
                    btnNext.Enabled = false;
                    if (_rowSort.Length <= 1)
                        btnPrevious.Enabled = false;
                }
                if (_intCount > 0)
                    btnPrevious.Enabled = true;

                //Load new point
                LoadCurrentStep();
            }
            catch (Exception objException)
            {
                _log.ErrorException(objException.Message, objException);
            }
            finally
            {
                _log.Debug("END: btnNext_Click");
            }
        }

        /// <summary>
        /// Mirror of btnNext_Click that runs ActionPrevious and moves back one step. Activate, the
        /// board combo box and Flash New call it with the index already set to 0, so the decrement
        /// goes to -1, is clamped back to 0, and the first step is reloaded.
        /// </summary>
        private void btnPrevious_Click(object sender, EventArgs e)
        {
            try
            {
                _log.Debug("START: btnPrevious_Click");
                //Check if XML loaded or not
                if (_rowSort == null)
                {
                    btnPrevious.Enabled = false;
                    return;
                }

                //Do action before page load
                if (!DoActionPrevious())
                    return;

                //Determine next button state
                if (--_intCount <= 0)
                {
                    // Clamps so the index never goes below the first step.
                    _intCount = 0;
                    btnPrevious.Enabled = false;
                    if (_rowSort.Length <= 1)
                        btnNext.Enabled = false;
                }
                if (_intCount < (_rowSort.Length - 1))
                    btnNext.Enabled = true;

                //Load new point
                LoadCurrentStep();
            }
            catch (Exception objException)
            {
                _log.ErrorException(objException.Message, objException);
            }
            finally
            {
                _log.Debug("END: btnPrevious_Click");
            }

        }

        /// <summary>
        /// Restarts the wizard at the first step without reloading the XML or touching the serial
        /// port.
        /// </summary>
        private void btnFlashNew_Click(object sender, EventArgs e)
        {
            Activate();
        }

        /// <summary>
        /// The combo box starts hidden. A selection only returns the wizard to the first step; the
        /// chosen board is not read here.
        /// </summary>
        private void cboSelectBoard_SelectedIndexChanged(object sender, EventArgs e)
        {
            try
            {
                _log.Debug("START: cboSelectBoard_SelectedIndexChanged");
                _intCount = 0;
                btnPrevious_Click(null, null);
            }
            catch (Exception objException)
            {
                _log.ErrorException(objException.Message, objException);
            }
            finally
            {
                _log.Debug("END: cboSelectBoard_SelectedIndexChanged");
            }
        }

        private void ofdFileToFlash_FileOk(object sender, System.ComponentModel.CancelEventArgs e)
        {
            try
            {
                _log.Debug("START: ofdFileToFlash_FileOk");
                txtFileToFlash.Text = ofdFileToFlash.FileName;
            }
            catch (Exception objException)
            {
                _log.ErrorException(objException.Message, objException);
            }
            finally
            {
                _log.Debug("END: ofdFileToFlash_FileOk");
            }

        }

        /// <summary>
        /// Runs on a serial-port worker thread, not the UI thread. Each chunk is appended to
        /// _strResponse, so a reply split across several events still matches once the pieces join:
        /// with _strToCheck "&gt;" and chunks "12" and "3&gt;", the second event completes the
        /// exchange.
        /// </summary>
        private void _spt_DataReceived(object sender, SerialDataReceivedEventArgs e)
        {
            string strResponse = "";
            try
            {
                strResponse = _spt.ReadExisting();
                _strResponse += strResponse;
                _log.Debug("_spt_DataReceived: Rcvd:" + strResponse);

                // Data arriving when no reply is awaited only marks success. Nothing is waiting on
                // the semaphore, so it is not released.
                if (_strToCheck == "")
                {
                    _intState = COMM_STATE.CS_SUCCESS;
                }
                else
                {
                    // CompareExchange makes this path and the timeout path mutually exclusive:
                    // only the caller that turns 1 into 0 may release.
                    if (_strResponse.Contains(_strToCheck) && Interlocked.CompareExchange(ref _intWaiting, 0, 1) == 1)
                    {
                        _intState = COMM_STATE.CS_SUCCESS;
                        _strToCheck = "";
                        _smeCommunication.Release();
                    }
                }
            }
            catch (Exception objException)
            {
                _log.ErrorException(objException.Message, objException);
            }
        }

        /// <summary>
        /// Fires on a thread-pool thread when the timeout set by SerialWriteLine elapses. If the
        /// receive handler already claimed the exchange, it returns without touching the state or
        /// the semaphore.
        /// </summary>
        private void _tmrCommunication_Callback(object state)
        {
            bool blnClaimed = false;
            try
            {
                _log.Debug("START: _tmrCommunication_Callback");
                blnClaimed = Interlocked.CompareExchange(ref _intWaiting, 0, 1) == 1;
                if (!blnClaimed)
                    return;

                //Check for shortened version firmware
                if (_strResponse.Length > 8 && _strToCheck.Length > 8)
                {
                    // Accepts a partial match. When both the received text and the expected text
                    // are longer than 8 characters and their first 7 characters agree, the
                    // exchange counts as a success despite the timeout.
                    _log.Debug("_tmrCommunication_Callback: Shortened validity");
                    if (_strResponse.Substring(0,7) == _strToCheck.Substring(0,7))
                    {
                        _log.Debug("_tmrCommunication_Callback: Valid");
                        _intState = COMM_STATE.CS_SUCCESS;
                    }
                    else
                    {
                        _log.Debug("_tmrCommunication_Callback: Timeout");
                        _intState = COMM_STATE.CS_IDLE;
                    }
                }
                else
                {
                    _log.Debug("_tmrCommunication_Callback: Timeout");
                    // Anything else is a timeout, reported to SerialWriteLine as CS_IDLE.
                    _intState = COMM_STATE.CS_IDLE;
                }

                _log.Debug("_tmrCommunication_Callback: Release semaphore");
            }
            catch (Exception objException)
            {
                _log.ErrorException(objException.Message, objException);
            }
            finally
            {
                _log.Debug("END: _tmrCommunication_Callback");
                // Released in finally, so the waiting UI thread is freed even if logging or the
                // comparison throws.
                if (blnClaimed)
                    _smeCommunication.Release();
            }
        }

        #endregion
        #region Public Methods

        /// <summary>
        /// Public entry point that restarts the wizard; it uses the same reset path as Flash New
        /// and the board selection.
        /// </summary>
        public void Activate()
        {
            try
            {
                _log.Debug("START: Activate");
                _intCount = 0;
                btnPrevious_Click(null, null);
            }
            catch (Exception objException)
            {
                _log.ErrorException(objException.Message, objException);
            }
            finally
            {
                _log.Debug("END: Activate");
            }
        }

        #endregion
        #region Supporting Methods

        /// <summary>
        /// Called from the constructor. Sets up the serial port, timer, semaphore and file dialog,
        /// then loads the steps. The serial port gets only its receive handler here; port name and
        /// baud are set later by SerialPortOpen. The timer is created without a due time, so it
        /// stays idle until SerialWriteLine arms it.
        /// </summary>
        public void InitializeForm()
        {
            try
            {
                _log.Debug("START: InitializeForm");
                
                _strExecutionPath = Path.GetDirectoryName(Assembly.GetExecutingAssembly().Location);

                //Setup next and previous button states
                btnNext.Enabled = false;
                btnPrevious.Enabled = false;

                //Communicaton components
                _spt = new SerialPort();
                _spt.DataReceived += _spt_DataReceived;
                _tmrCommunication = new System.Threading.Timer(_tmrCommunication_Callback);
                _smeCommunication = new Semaphore(0, 1);

                //File dialog
                ofdFileToFlash.CheckFileExists = true;
                ofdFileToFlash.Filter = "Firmware files (*.hex)|*.hex";
                ofdFileToFlash.Multiselect = false;
                ofdFileToFlash.ShowHelp = false;
                ofdFileToFlash.ShowReadOnly = false;
                ofdFileToFlash.Title = "Select File to Flash";
                ofdFileToFlash.ValidateNames = true;
                ofdFileToFlash.FileOk += ofdFileToFlash_FileOk;

                //Check for Instruction to XML
                _log.Debug("InitializeForm: OldLoader path = " + (_strExecutionPath + "\\" + EZ_OLD_LOADER_FILE));
                if (File.Exists(_strExecutionPath + "\\" + EZ_OLD_LOADER_FILE))
                {
                    _log.Debug("InitializeForm: OldLoader found, loading");
                    // Each row of the Step table is a wizard page. Select with an empty filter
                    // takes all rows and sorts them by the Order column, so the order of rows in
                    // the file does not matter.
                    _dstOldLoaderSteps = new DataSet();
                    _dstOldLoaderSteps.ReadXml(_strExecutionPath + "\\" + EZ_OLD_LOADER_FILE);

                    //Load starting step
                    _rowSort = _dstOldLoaderSteps.Tables["Step"].Select("", "Order ASC");

                    //Setup next and Previous buttons
                    btnPrevious.Enabled = false;
                    btnNext.Enabled = false;
                    // Next is only useful when there is a second step to reach.
                    if (_rowSort.Length > 1)
                        btnNext.Enabled = true;
                }
                else
                {
                    _log.Error("Old loader configuration file does not exist.");
                    // When this runs from the constructor no handler can be subscribed yet, so in
                    // that case only the log records the missing file.
                    if (UpdateStatus != null)
                        UpdateStatus("Old loader configuration file does not exist.", false, false, true);
                }

                //Navigate to start page
                _log.Debug("InitializeForm: Navigating to start page");
                // Gives the browser a document whose Body LoadCurrentStep can later overwrite.
                wbrOldLoader.Navigate("about:blank");
            }
            catch (Exception objException)
            {
                _log.ErrorException(objException.Message, objException);
            }
            finally
            {
                _log.Debug("END: InitializeForm");
            }
        }

        /// <summary>
        /// Renders the step at _intCount. Windows line breaks in the Text column become &lt;br
        /// /&gt; tags, and a non-blank Picture column adds an image from the Graphics folder beside
        /// the assembly, scaled to 600 pixels wide. SetUpActionNext then enables the file controls
        /// if this step downloads.
        /// </summary>
        public void LoadCurrentStep()
        {
            try
            {
                _log.Debug("START: LoadCurrentStep");

                //Load text
                wbrOldLoader.Document.Body.InnerHtml = _rowSort[_intCount]["Text"].ToString().Replace("\r\n", "<br />");

                //Load picture
                if (_rowSort[_intCount]["Picture"].ToString().Trim() != "")
                    wbrOldLoader.Document.Body.InnerHtml += "<br /><img src='" + _strExecutionPath + "\\Graphics\\" + _rowSort[_intCount]["Picture"].ToString() + "' width='600' />";

                //Load txt and button modifiers
                SetUpActionNext();

                // Repaints and pumps messages so the new page shows before a following action,
                // such as a connection test, blocks the UI thread.
                wbrOldLoader.Invalidate();
                Application.DoEvents();
            }
            catch (Exception objException)
            {
                _log.ErrorException(objException.Message, objException);
            }
            finally
            {
                _log.Debug("END: LoadCurrentStep");
            }
        }

        /// <summary>
        /// Disables the file path box and Browse on every step, then re-enables them only when the
        /// step's ActionNext is a download command.
        /// </summary>
        public void SetUpActionNext()
        {
            try
            {
                _log.Debug("START: SetUpActionNext");
                txtFileToFlash.Enabled = false;
                btnBrowse.Enabled = false;
                if (_rowSort[_intCount]["ActionNext"].ToString().Trim() != "")
                {
                    string strCase = _rowSort[_intCount]["ActionNext"].ToString();
                    switch (strCase)
                    {
                        case COMMAND_CONNECT:
                            break;
                        case COMMAND_DOWNLOAD_ERASE:
                        case COMMAND_DOWNLOAD_NO_ERASE:
                            txtFileToFlash.Enabled = true;
                            btnBrowse.Enabled = true;
                            break;
                        default: break;
                    }
                }
            }
            catch (Exception objException)
            {
                _log.ErrorException(objException.Message, objException);
            }
            finally
            {
                _log.Debug("END: SetUpActionNext");
            }
        }

        /// <summary>
        /// Returns false to keep the wizard on the current step. Connect failures and
        /// erase-download failures show a message box. A download without erase returns the
        /// DownloadFirmware result directly, so its failures are reported only through
        /// UpdateStatus. A blank or unknown ActionNext passes.
        /// </summary>
        public bool DoActionNext()
        {
            try
            {
                _log.Debug("START: DoActionNext");
                if (_rowSort[_intCount]["ActionNext"].ToString().Trim() != "")
                {
                    string strCase = _rowSort[_intCount]["ActionNext"].ToString();
                    switch (strCase)
                    {
                        case COMMAND_CONNECT:
                            if (!TestBoardConnection())
                            {
                                MessageBox.Show("Board Connection failed, please return to previous step, check connections and retry.", "EZCommand");
                                return false;
                            }
                            break;
                        case COMMAND_DOWNLOAD_ERASE:
                            if (txtFileToFlash.Text.Trim() == "")
                            {
                                MessageBox.Show("Please choose a file to flash.", "EZCommand");
                                return false;
                            }
                            if (!DownloadFirmware(txtFileToFlash.Text, true))
                            {
                                MessageBox.Show("Download failed, please return to previous step, check connections and retry.", "EZCommand");
                                return false;
                            }
                            break;
                        case COMMAND_DOWNLOAD_NO_ERASE:
                            if (txtFileToFlash.Text.Trim() == "")
                            {
                                MessageBox.Show("Please choose a file to flash.", "EZCommand");
                                return false;
                            }
                            return DownloadFirmware(txtFileToFlash.Text, false);
                        default: break;
                    }
                }
            }
            catch (Exception objException)
            {
                _log.ErrorException(objException.Message, objException);
                return false;
            }
            finally
            {
                _log.Debug("END: DoActionNext");
            }

            return true;
        }

        /// <summary>
        /// Accepts every known command without acting, so moving back only fails if reading the row
        /// throws, for example when the Step table is empty.
        /// </summary>
        public bool DoActionPrevious()
        {
            try
            {
                _log.Debug("START: DoActionPrevious");
                if (_rowSort[_intCount]["ActionPrevious"].ToString().Trim() != "")
                {
                    string strCase = _rowSort[_intCount]["ActionPrevious"].ToString();
                    switch (strCase)
                    {
                        case COMMAND_CONNECT:
                            break;
                        case COMMAND_DOWNLOAD_ERASE:
                            break;
                        case COMMAND_DOWNLOAD_NO_ERASE:
                            break;
                        default: break;
                    }
                }
            }
            catch (Exception objException)
            {
                _log.ErrorException(objException.Message, objException);
                return false;
            }
            finally
            {
                _log.Debug("END: DoActionPrevious");
            }

            return true;
        }

        /// <summary>
        /// Sends a bare carriage return and waits up to COMM_TIMEOUT_CONNECT for the '&gt;' prompt,
        /// first at 115200 and then, if that gets no answer, at 57600. If the port cannot be opened
        /// at 115200, the slower baud is not tried. On success the port is left open;
        /// SerialPortOpen closes and reopens it when the download starts.
        /// </summary>
        public bool TestBoardConnection()
        {
            try
            {
                _log.Debug("START: TestBoardConnection");
                wbrOldLoader.Document.Body.InnerHtml = "Connecting to board @ " + BAUD_81547_1 + "...";
                _bln81547_1 = false;
                _bln813902 = false;

                if (SerialPortOpen(BAUD_81547_1))
                {
                    _log.Debug("TestBoardConnection: successfully opened serial port @ " + BAUD_81547_1);
                    if (SerialWriteLine("", ">", COMM_TIMEOUT_CONNECT, true))
                    {
                        _log.Debug("TestBoardConnection: Received response from BAUD_81547_1 board");
                        _bln81547_1 = true;
                        return true;
                    }

                    // SerialPortOpen closes the port before reopening it at the new baud.
                    wbrOldLoader.Document.Body.InnerHtml = "Connecting to board @ " + BAUD_813902 + "...";
                    if(SerialPortOpen(BAUD_813902))
                    {
                        _log.Debug("TestBoardConnection: successfully opened serial port @ " + BAUD_813902);
                        if (SerialWriteLine("", ">", COMM_TIMEOUT_CONNECT, true))
                        {
                            _log.Debug("TestBoardConnection: Received response from BAUD_813902 board");
                            _bln813902 = true;
                            return true;
                        }
                    }

                    // Neither baud answered, so the port is released before returning false.
                    SerialPortClose();
                }
            }
            catch (Exception objException)
            {
                _log.ErrorException(objException.Message, objException);
            }
            finally
            {
                _log.Debug("END: TestBoardConnection");
            }

            return false;
        }

        /// <summary>
        /// Protocol: an optional erase with 'E' waiting for '&gt;', then 'L' waiting for an echoed
        /// 'L', then every line of the hex file followed by a carriage return, each waiting up to
        /// COMM_TIMEOUT_PROGRAM for a carriage return back. The port is closed in finally on every
        /// exit path, including success.
        /// </summary>
        public bool DownloadFirmware(string strFilename, bool blnErase)
        {
            string strLine = "";
            StreamReader srdLine = null;

            try
            {
                _log.Debug("START: DownloadFirmware");
                // The baud is taken from the flags TestBoardConnection sets, 115200 first. Both
                // flags are cleared at the start of each connect, so a download without a prior
                // successful connect step returns false.
                if (_bln81547_1)
                {
                    if (!SerialPortOpen(BAUD_81547_1))
                        return false;
                }
                else
                {
                    if (_bln813902)
                    {
                        if (!SerialPortOpen(BAUD_813902))
                            return false;
                    }
                    else
                        return false;
                }

                if (blnErase)
                {
                    if (UpdateStatus != null)
                        UpdateStatus("Erasing LCR...", true, false, false);

                    if (!SerialWriteLine("E", ">", COMM_TIMEOUT_ERASE, true))
                    {
                        if (UpdateStatus != null)
                            UpdateStatus("Erase LCR failed", false, false, true);

                        return false;
                    }
                }

                if (UpdateStatus != null)
                    UpdateStatus("Preparing to load LCR...", true, false, false);

                // Uses the 3000 ms erase timeout rather than the per-line timeout.
                if (!SerialWriteLine("L", "L", COMM_TIMEOUT_ERASE, true))
                {
                    if (UpdateStatus != null)
                        UpdateStatus("LCR load preparation failed", false, false, true);

                    return false;
                }

                if (UpdateStatus != null)
                    UpdateStatus("Reading firmware file...", true, false, false);

                srdLine = new StreamReader(strFilename);
                while ((strLine = srdLine.ReadLine()) != null)
                {
                    // Each SerialWriteLine clears _strResponse, so the checks below see only the
                    // reply to this line.
                    if (!SerialWriteLine(strLine, Convert.ToChar(13).ToString(), COMM_TIMEOUT_PROGRAM, true))
                    {
                        if (UpdateStatus != null)
                            UpdateStatus("Write to LCR failed: response = " + _strResponse, false, false, true);
                        // A failed line leaves the loop without returning; the '0000' check after
                        // the loop then decides the result from the last reply.
                        break;
                    }
                    // Any 'E:' in the reply stops the download, and the status shows the reply
                    // from 'E:' onward.
                    if (_strResponse.Contains("E:"))
                    {
                        if(UpdateStatus != null)
                            UpdateStatus("Loading LCR failed, error = " + _strResponse.Substring(_strResponse.IndexOf("E:")), false, false, true);
                        return false;
                    }
                    // The first four characters of the reply are shown as the address being
                    // programmed; for example, a reply starting '01A0' shows address 01A0.
                    if (_strResponse.Length >= 4)
                    {
                        if (UpdateStatus != null)
                            UpdateStatus("Programming LCR, address = " + _strResponse.Substring(0, 4), true, false, false);
                    }
                }
                srdLine.Close();

                // The last reply must contain '0000' for the load to count as complete. With an
                // empty file, the reply checked here is the one from the 'L' step.
                if (!_strResponse.Contains("0000"))
                {
                    if (UpdateStatus != null)
                        UpdateStatus("Loading LCR failed, last response = " + _strResponse, false, false, true);

                    return false;
                }

                // A final bare carriage return must bring back the '>' prompt.
                if (!SerialWriteLine("", ">", COMM_TIMEOUT_PROGRAM, true))
                {
                    if (UpdateStatus != null)
                        UpdateStatus("Loading LCR failed, no '>' response from LCR", false, false, true);

                    return false;
                }


                if (UpdateStatus != null)
                    UpdateStatus("LCR update successful", false, false, false);

                return true;
            }
            catch (Exception objException)
            {
                _log.ErrorException(objException.Message, objException);
            }
            finally
            {
                SerialPortClose();
                _log.Debug("END: DownloadFirmware");
            }

            return false;
        }

        /// <summary>
        /// Closes any open port, then sets 8 data bits, no parity, one stop bit and XON/XOFF
        /// handshaking. It opens the port only when the shared LCRComm settings select serial
        /// communication. Port name and flow control come from those settings, while the baud rate
        /// comes from intBaud. Returns false with a message box when the settings cannot be read or
        /// name no port.
        /// </summary>
        public bool SerialPortOpen(int intBaud)
        {
            LCRComm.LCRComm.COMMUNICATION_TYPE intCommType;
            byte bytUARTBaud;
            byte bytFlowControl;
            byte bytParity;
            string strPort;
            ushort uintTimeout;
            try
            {
                _log.Debug("START: SerialPortOpen");
                SerialPortClose();

                _spt.DataBits = 8;
                _spt.Parity = Parity.None;
                _spt.StopBits = StopBits.One;
                _spt.Handshake = Handshake.XOnXOff;


                //Get comm type from LCRComm
                intCommType = clsVariablesCS._clsLCRComm.LCPGetCommTypeSetting();
                if (intCommType == LCRComm.LCRComm.COMMUNICATION_TYPE.SERIAL_COMMUNICATION)
                {
                    // Defaults passed by ref; LCPGetSerialCommSettings may overwrite them.
                    bytUARTBaud = 2;
                    bytFlowControl = 2;
                    bytParity = 3;
                    strPort = "";
                    uintTimeout = 2000;
                    if (clsVariablesCS._clsLCRComm.LCPGetSerialCommSettings(ref strPort, ref bytUARTBaud, ref bytFlowControl, ref bytParity, ref uintTimeout))
                    {
                        // Colons at either end are removed, so 'COM3:' becomes 'COM3'.
                        _spt.PortName = strPort.Trim(':');
                        if (strPort == "")
                        {
                            _log.Info("btnFlash_Click: Communication settings incomplete.");
                            MessageBox.Show("Goto Tools->Setup Communication to configure communication settings before flashing.", "EZCommand");
                            return false;
                        }
                        else
                        {
                            _spt.BaudRate = intBaud;

                            _spt.DtrEnable = false;
                            _spt.RtsEnable = false;
                            // Flow-control code 2 raises RTS, 4 raises DTR and 6 raises both; any
                            // other code leaves both lines low.
                            switch (bytFlowControl)
                            {
                                case 2: 
                                    _spt.RtsEnable = true;
                                    break;
                                case 4: 
                                    _spt.DtrEnable = true;
                                    break;
                                case 6: 
                                    _log.Debug("Old loader SerialPortOpen: LCP_TXEnableRTSDTR");
                                    _spt.DtrEnable = true;
                                    _spt.RtsEnable = true;
                                    break;
                                default: break;
                            }

                            _spt.Open();
                            return true;
                        }
                    }
                    else
                    {
                        _log.Info("btnFlash_Click: Communication settings incomplete.");
                        MessageBox.Show("Goto Tools->Setup Communication to configure communication settings before flashing.", "EZCommand");
                        return false;
                    }
                }
                else
                {
                    return false;
                }
            }
            catch (Exception objException)
            {
                _log.ErrorException(objException.Message, objException);
            }
            finally
            {
                _log.Debug("END: SerialPortOpen");
            }

            return false;
        }

        /// <summary>
        /// Returns false on every path, so callers use it only for its side effect. Closing is
        /// skipped when the port is not open.
        /// </summary>
        public bool SerialPortClose()
        {
            try
            {
                _log.Debug("START: SerialPortClose");
                if(_spt.IsOpen)
                    _spt.Close();
            }
            catch (Exception objException)
            {
                _log.ErrorException(objException.Message, objException);
            }
            finally
            {
                _log.Debug("END: SerialPortClose");
            }

            return false;
        }

        /// <summary>
        /// Sends strMessage and, when strToCheck is not empty, blocks until that text appears in
        /// the accumulated reply or intTimeout milliseconds pass, returning true only on a match.
        /// With an empty strToCheck the message is written with SerialPort.WriteLine and the method
        /// returns true at once. Returns false when the port is closed.
        /// </summary>
        public bool SerialWriteLine(string strMessage, string strToCheck, int intTimeout, bool blnAddLineFeed)
        {
            char[] chrValue = null;
            string strMsgToSend = "";

            try
            {
                _log.Debug("START: SerialWriteLine");

                // Cleared before sending, so the receive handler matches only text that arrives
                // for this message.
                _strToCheck = "";
                _strResponse = "";

                foreach (char c in strMessage.ToCharArray())
                {
                    // Builds a hex dump for the log: 'E' becomes '45 '. A character above 255
                    // makes Convert.ToByte throw, which lands in the catch and returns false
                    // before anything is sent.
                    strMsgToSend += String.Format("{0:X2}", Convert.ToByte(c)) + " ";
                }
                _log.Debug("SerialWriteLine: Writing " + strMsgToSend);
                if (_spt.IsOpen)
                {
                    if (strToCheck != "")
                    {
                        // The state, expected text and waiting flag are all set before the first
                        // byte is written, so a fast reply cannot arrive before the handler knows
                        // what to look for.
                        _intState = COMM_STATE.CS_WAIT;
                        _strToCheck = strToCheck;
                        Interlocked.Exchange(ref _intWaiting, 1);

                        if (blnAddLineFeed)
                        {
                            _log.Debug("SerialWriteLine: Appending chr(13)");
                            chrValue = strMessage.ToCharArray();
                            _spt.Write(chrValue, 0, strMessage.Length);
                            //Start timeout
                            _log.Debug("SerialWriteLine: Starting timeout timer");
                            // The timer is armed after the message body and before the carriage
                            // return, so the timeout counts from the terminator that makes the
                            // board respond; a period of -1 makes it fire once.
                            _tmrCommunication.Change(intTimeout, -1);
                            _spt.Write(Convert.ToChar(13).ToString());
                        }
                        else
                        {
                            _log.Debug("SerialWriteLine: Appending chr(10)");
                            chrValue = strMessage.ToCharArray();
                            _spt.Write(chrValue, 0, strMessage.Length);
                            //Start timeout
                            _log.Debug("SerialWriteLine: Starting timeout timer");
                            _tmrCommunication.Change(intTimeout, -1);
                            _spt.Write(Convert.ToChar(10).ToString());
                        }

                        _log.Debug("SerialWriteLine: Waiting for response or timeout");
                        // Blocks the calling thread until either _spt_DataReceived sees the
                        // expected text or the timer fires; whichever claims _intWaiting first
                        // releases the semaphore, created with a count of 0 and a maximum of 1.
                        _smeCommunication.WaitOne();
                        // Disarms the timer after the wait so it does not fire later.
                        _tmrCommunication.Change(-1,-1);

                        if (_intState == COMM_STATE.CS_SUCCESS)
                        {
                            _log.Debug("SerialWriteLine: Receieved expected response");
                            return true;
                        }
                        else
                        {
                            _log.Debug("SerialWriteLine: Did not receieve expected response");
                            return false;
                        }
                    }
                    else
                        _spt.WriteLine(strMessage);

                    // With no text to wait for, the write is reported as successful as soon as it
                    // returns.
                    return true;
                }
                else
                    _log.Info("SerialWriteLine: Attempt to write when serial port not open");
            }
            catch (Exception objException)
            {
                _log.ErrorException(objException.Message, objException);
            }
            finally
            {
                _log.Debug("END: SerialWriteLine");
            }

            return false;
        }


        #endregion        

    }
}
