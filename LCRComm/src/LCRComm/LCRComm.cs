/*
 * Talks to an LCR device through the native LCP library, over a serial port or over IP. LCRConnect
 * reads the link settings from the current user's registry, registers and opens the link, and
 * loads the per-field type and security tables. It then reads the firmware version and the POS
 * state, and starts a background refresh thread. LCPGetField and LCPSetField convert between the
 * device's raw bytes and display strings using those per-field type codes, so the tables must be
 * loaded before any field is formatted. WinForms screens are written and cleared by walking
 * control collections whose Tag holds a field number; FieldChanged marks which fields still need
 * writing. The refresh thread cycles through delivery status, security level and an optional set
 * of screen fields, raising an event after each step, and the field, status, security and command
 * calls all take lock(this) so a refresh step never runs at the same time as a UI call.
 */
using System;
using System.Linq;
using System.Text;
using System.Drawing;
using System.Runtime.InteropServices;
using System.Threading;
using System.IO.Ports;
using System.Windows.Forms;
using C1.Win.C1List;
using Microsoft.Win32;
using NLog;

namespace LCRComm
{
    public partial class LCRComm
    {
        #region Public delegates and events
        #region UI Notification and Feedback
        /// <summary>
        /// Raised by WriteDataToLCR with the value 250 when writing "0" to the device-type field
        /// fails. Node is switched to 250 right after the handlers return, so during the call Node
        /// still holds the old address.
        /// </summary>
        public delegate void dlgNodeChange(int intNode);
        public event dlgNodeChange NodeChange;

        /// <summary>
        /// Status sink used by connect, command and write code. The three flags ask for a wait
        /// cursor, a status-bar update and error styling. It is invoked without a null check, so a
        /// handler must be attached before connecting or sending commands, or the call throws and
        /// ends in the caller's catch block.
        /// </summary>
        public delegate void dlgStatus(string strStatusText, bool blnWaitCursor, bool blnUpdateStatusBar, bool blnError);
        public event dlgStatus UpdateStatus;

        /// <summary>
        /// Raised when a field, status or security call fails with a code that LCPHandleError does
        /// not treat as handled. The refresh loop also raises it when a status or security read
        /// fails while the link is still marked connected.
        /// </summary>
        public delegate void dlgCommunicationFailed();
        public event dlgCommunicationFailed CommunicationFailed;

        /// <summary>
        /// Size of every per-field attribute array. Field numbers index these arrays directly, and
        /// the device reports at most 255 fields, so every reported field fits.
        /// </summary>
        public const int DEFAULT_FIELD_COUNT = 512;
        /// <summary>
        /// Background colour that SetErrorBackground paints and ClearErrorBackground compares
        /// against. Controls are recognised as being in error only by equality with this value, so
        /// changing it while controls are painted leaves them looking like errors that never clear.
        /// </summary>
        public Color _clrErrorColor = ColorTranslator.FromHtml("#FFB2C3");
        public Color _clrWarningColor = ColorTranslator.FromHtml("#FEFFB2");
        public Color _clrGoodColor = ColorTranslator.FromHtml("#E5FFCC");

        #endregion
        #region Live LCR refresh support
        //
        // Storage for the state of this module's refresh process.  Set to RS_NONE at startup.
        //
        public enum LCR_REFRESH_STATE
        {
            /// <summary>
            /// Idle state. The refresh loop only sleeps while in it, and it is set when the loop
            /// ends because the link closed.
            /// </summary>
            RS_NONE,
            /// <summary>
            /// LCRRefreshThreadStart always begins here. The loop then moves to the security level,
            /// then to the screen fields when RefreshEnabled is set, and back to delivery status.
            /// </summary>
            RS_DELIVERY_STATUS,
            RS_SECURITY_LEVEL,
            RS_SCREEN_FIELDS
        };
        /// <summary>
        /// Written by LCRRefreshThreadStart on the calling thread and advanced by the refresh
        /// thread. It is read and written without the lock.
        /// </summary>
        public LCR_REFRESH_STATE _intLCRRefreshState;
        /// <summary>
        /// The value 100 has three uses in this class: the refresh loop's sleep in milliseconds,
        /// the byte size of the native read buffers in LCPGetField and the status readers, and the
        /// default security level given to every field and to CurrentSecurity. Changing it changes
        /// all three.
        /// </summary>
        public const int LIVE_UPDATE_INTERVAL = 100;

        //
        // Dialog call back handlers for when refresh operations complete.  The resulting system
        // status storage area is read by the delegation caller.
        //
        public delegate void dlgRefreshFieldUpdate(clsLCPAPI.LCR_FIELDS intFieldID, string strValue);
        /// <summary>
        /// Raised on the refresh thread once for each entry of RefreshSet, carrying exactly what
        /// LCPGetField returned. That can be "ERROR: n" or "NOT_USED" rather than a value. Handlers
        /// that touch WinForms controls must marshal to the UI thread, because controls may only be
        /// used from the thread that created them.
        /// </summary>
        public event dlgRefreshFieldUpdate RefreshFieldUpdate;

        public delegate void dlgRefreshStatusUpdate();
        /// <summary>
        /// Raised on the refresh thread after RetrieveDeliveryStatus succeeds. At that point
        /// DeviceStatus, PrinterStatus, DeliveryStatus and DeliveryCode hold the fresh values.
        /// </summary>
        public event dlgRefreshStatusUpdate RefreshStatusUpdate;

        public delegate void dlgRefreshSecurity();
        /// <summary>
        /// Raised on the refresh thread after RetrieveSecurityLevel succeeds. CurrentSecurity then
        /// holds the new level, or -1 when the device reported a level above 100.
        /// </summary>
        public event dlgRefreshSecurity RefreshSecurity;

        #endregion
        #region Establishing a LCR Connection
        public delegate void dlgLCRFound();
        /// <summary>
        /// Raised by LCRConnect as soon as the link opens, before the field tables, version and POS
        /// state are loaded. A handler therefore cannot yet rely on Product, ProductCount or the
        /// Hide flags. It is invoked without a null check.
        /// </summary>
        public event dlgLCRFound LCRFound;
        #endregion
        #endregion

        private NLog.Logger _log = LogManager.GetCurrentClassLogger();

        //
        // Possible return values for WriteDataToLCR
        //
        public enum LCR_WRITE_STATUS
        {
            /// <summary>
            /// LW_FAIL aborts the whole walk: not connected, a failed header-select write, a failed
            /// nested container, or an exception. LW_SUCCEED_WITH_ERRORS means at least one control
            /// was marked in error while the remaining controls were still written.
            /// </summary>
            LW_FAIL,
            LW_SUCCEED,
            LW_SUCCEED_WITH_ERRORS
        }

        //
        // Possible return values for RetrieveDataFromLCR
        //
        public enum LCR_READ_STATUS
        {
            /// <summary>
            /// Result of the RetrieveDataFromLCR overloads. The single-argument entry point returns
            /// LR_FAIL when the inner overload throws.
            /// </summary>
            LR_FAIL,
            LR_SUCCEED,
            LR_SUCCEED_WITH_ERRORS
        }

        //
        // Presets allowed by the LCR
        //
        private enum PRESETS_ALLOWED
        {
            /// <summary>
            /// The implicit values 0, 1, 2 and 3 match the raw byte of the presets-allowed field.
            /// The preset checks cast that byte straight to this enum, so a byte outside 0 to 3
            /// matches no case.
            /// </summary>
            PA_NONE,
            PA_GROSS,
            PA_NET,
            PA_BOTH
        }

        /// <summary>
        /// Sleep between status polls while waiting for a RUN to take effect. It also appears in
        /// the starting value of the status-check counter in LCPSendCommandCode.
        /// </summary>
        private const int COMMAND_WAIT = 500;                                   // 0.5 Seconds
        /// <summary>
        /// Upper limit of the RUN status-check counter. The counter starts at -30, so a RUN waits
        /// through 40 polls, roughly 20 seconds at COMMAND_WAIT, before it reports that the LCR did
        /// not change status.
        /// </summary>
        public const int NUM_STATUS_CHECKS = 10;

        /// <summary>
        /// ProcessVersion picks 16 products for model 600 and 4 for every other model. ProcessPOS
        /// then drops 16 back to 4 when POS is not installed.
        /// </summary>
        public const int LCR2_PRODUCT_COUNT = 4;
        public const int LCR6_PRODUCT_COUNT = 16;

        //
        // Communication types
        //
        public enum COMMUNICATION_TYPE 
        {
            /// <summary>
            /// The numbers match the IPConfig registry value read by LCPGetCommTypeSetting. A
            /// missing key or value gives NOT_SET, which stops LCRConnect before any library call
            /// except the initial close.
            /// </summary>
            NOT_SET = -1,
            SERIAL_COMMUNICATION = 0,
            IP_COMMUNICATION = 1, 
        }

        //
        // Private member variables
        //
        private byte _bytNode = 250;
        /// <summary>
        /// Kept for callers through SpecifiedNode. _bytNode, declared just above and also starting
        /// at 250, is the address the field, status and command calls use; connect, disconnect,
        /// LCPSetDeviceAddress and the device-type case in WriteDataToLCR change it.
        /// </summary>
        private byte _bytSpecifiedNode = 250;
        /// <summary>
        /// Address handed to the native calls. The serial setup gives it the LCP_Default version
        /// and the IP setup LCP_IPv4. Each device call checks that version and passes a null
        /// pointer instead of a copy of the address when it is LCP_Default.
        /// </summary>
        private clsLCPAPI.LCPIP_ADDR _ipAddr;
        /// <summary>
        /// Set true by LCRConnect after the link opens and false by LCRDisconnect. The refresh loop
        /// runs while it is true, so clearing it ends the background thread at its next check.
        /// </summary>
        private bool _blnConnected = false;
        private bool _blnPOSInstalled = false;
        /// <summary>
        /// Visibility flags computed from the firmware version by ProcessVersion and read by the
        /// screens. HideLCR600Fields also decides whether ProcessPOS queries the features field at
        /// all.
        /// </summary>
        private bool _blnHideLCR600Fields = false;
        private bool _blnHidePricing = false;
        private bool _blnHideMonitorFlowRate = false;
        private bool _blnHideNewLoader = false;
        /// <summary>
        /// _strProduct holds the model number parsed from the version string. _strVersion holds the
        /// parsed sub-version with an optional B suffix. _strDisplayVersion holds the raw string
        /// returned by Version.
        /// </summary>
        private string _strProduct = "";
        private string _strVersion = "";
        private string _strDateFormat = "";
        private string _strDisplayVersion = "";
        /// <summary>
        /// Per-field arrays indexed by field number, each sized DEFAULT_FIELD_COUNT.
        /// ProcessFieldInformation fills type and security from the device.
        /// LCRDataToFormattedString uses the length entry to size its string reads for several
        /// types.
        /// </summary>
        private byte[] _bytFieldChanged;
        private byte[] _bytFieldSecurity;
        private byte[] _bytFieldType;
        private byte[] _bytFieldLength;
        private double[] _dblFieldMin;
        private double[] _dblFieldMax;
        /// <summary>
        /// Security level of the current session, compared against FieldSecurity entries when a
        /// write fails. It is -1 when the device reports a value above 100, and LCRDisconnect
        /// resets it to 100.
        /// </summary>
        private short _intCurrentSecurity = 100;
        /// <summary>
        /// Decimals setting from the device. It steers volume scaling both ways, in VolumeToASCIIZ
        /// and in StringToLCRData, and every VolumeToASCIIZ call refreshes it while connected.
        /// </summary>
        private int _intDecimalPlaces = 0;
        private int _intProductCount = LCR6_PRODUCT_COUNT;
        /// <summary>
        /// Ten tax-on-tax entries, read and written by index through GetTaxOnTax and SetTaxOnTax.
        /// </summary>
        private uint[] _intTaxOnTax = new uint[10];
        /// <summary>
        /// The background refresh thread. LCRRefreshThreadStart replaces the reference, and Dispose
        /// aborts whichever thread it currently points at.
        /// </summary>
        private Thread _thdLCRRefresh = null;
        /// <summary>
        /// Status snapshot written under the lock by RetrieveDeliveryStatus and
        /// RetrieveMachineStatus. LCPSendCommandCode and the public status properties read it.
        /// </summary>
        private byte _bytDeviceStatus = 0;
        private byte _bytPrinterStatus = 0;
        private short _intDeliveryStatus = 0;
        private short _intDeliveryCode = 0;
        /// <summary>
        /// When false, the refresh loop skips RS_SCREEN_FIELDS and only polls delivery status and
        /// security level.
        /// </summary>
        private bool _blnRefreshEnabled = false;
        /// <summary>
        /// Fields to poll in RS_SCREEN_FIELDS. An entry of -1 ends the list early, and a null or
        /// empty array skips the step.
        /// </summary>
        private clsLCPAPI.LCR_FIELDS[] _intRefreshSet = null;

        public static Semaphore _smpLCPCommunicationSend = null;
        public static Semaphore _smpLCPCommunicationReceive = null;

        #region Constructor
        //********************
        // Method: LCRComm()
        //********************
        public LCRComm()
        {
            try
            {
               _log.Debug("START: LCRComm");
               // The product count starts at 16 until ProcessVersion and ProcessPOS have read the
               // device.
               _intProductCount = LCR6_PRODUCT_COUNT;
                          

                //
                // Instantiate the array we use for storing all the field atributes.
                //
               _bytFieldType = new byte[LCRComm.DEFAULT_FIELD_COUNT];
               _bytFieldLength = new byte[LCRComm.DEFAULT_FIELD_COUNT];
               _dblFieldMax = new double[LCRComm.DEFAULT_FIELD_COUNT];
               _dblFieldMin = new double[LCRComm.DEFAULT_FIELD_COUNT];
               _bytFieldSecurity = new byte[LCRComm.DEFAULT_FIELD_COUNT];
                for (int i = 0; i < LCRComm.DEFAULT_FIELD_COUNT; i++)
                {
                   // Every field starts at security level 100, the same value LCRDisconnect
                   // restores.
                   _bytFieldSecurity[i] = LCRComm.LIVE_UPDATE_INTERVAL;
                }
               // FieldChanged starts all zero, so no field is queued for writing until a caller
               // marks one.
               _bytFieldChanged = new byte[LCRComm.DEFAULT_FIELD_COUNT];
            }
            catch (Exception ex)
            {
               _log.ErrorException(ex.Message, ex);
            } // End of try:catch block
            finally
            {
               _log.Debug("END: LCRComm");
            }
            //
            // End of method
            //
        }
        #endregion
        #region Destructor
        /// <summary>
        /// The finalizer does no cleanup. The refresh thread stops through Dispose, or when
        /// IsConnected turns false.
        /// </summary>
        ~LCRComm ()
        {
        } // End of method ~LCRComm ()
        #endregion
        #region Thread cleanup
        //******************************
        // Method: Dispose()
        //******************************
        public void Dispose()
        {
            // Dispose only stops the refresh thread. It neither closes the link nor clears
            // IsConnected; LCRDisconnect does that.
            if ( _thdLCRRefresh != null )
            {
               _log.Debug("LCRComm Dispose: Aborting _thdLCRRefresh");
               _thdLCRRefresh.Abort();
            }
        } // End of method Dispose 
        #endregion
        #region Public Get Routines
        //
        // GET Routines
        //
        public bool IsConnected
        {
            get { return _blnConnected; }
        } // End Get IsConnected
        /// <summary>
        /// The refresh loop reads this once per cycle, after the security step, so a change takes
        /// effect on the next cycle.
        /// </summary>
        public bool RefreshEnabled
        {
            get { return _blnRefreshEnabled; }
            set { _blnRefreshEnabled = value; }
        } // End Set RefreshEnabled
        /// <summary>
        /// Model number parsed by ProcessVersion, for example "214". It is empty until a connect
        /// has read a version string.
        /// </summary>
        public string Product
        {
            get { return _strProduct; }
        } // End Get Product
        /// <summary>
        /// Returns the raw version string from the device, not the parsed sub-version kept in
        /// _strVersion.
        /// </summary>
        public string Version
        {
            get { return _strDisplayVersion; }
        } // End Get Version
        /// <summary>
        /// Callers may set this, but ProcessVersion and ProcessPOS overwrite it on each connect.
        /// </summary>
        public int ProductCount
        {
            get { return _intProductCount; }
            set { _intProductCount = value; }
        } // End Get ProductCount
        /// <summary>
        /// True only when ProcessPOS found the POS feature bit and the product count stayed at 16.
        /// </summary>
        public bool POSInstalled
        {
            get { return _blnPOSInstalled; }
        }
        public bool HidePricing
        {
            get { return _blnHidePricing; }
        }
        public bool HideLCR600Fields
        {
            get { return _blnHideLCR600Fields; }
        }
        public bool HideMonitorFlowRate
        {
            get { return _blnHideMonitorFlowRate; }
        }
        public bool HideNewLoader
        {
            get { return _blnHideNewLoader; }
        }
        /// <summary>
        /// These array properties return the live arrays, not copies. A caller's change goes
        /// straight into the tables that the write and format code reads.
        /// </summary>
        public byte[] FieldSecurity
        {
            get { return _bytFieldSecurity; }
        } // End Get FieldSecurity
        public byte[] FieldType
        {
            get { return _bytFieldType; }
        } // End Get FieldType
        public byte[] FieldLength
        {
            get { return _bytFieldLength; }
        } // End Get FieldLength
        public double[] FieldMin
        {
            get { return _dblFieldMin; }
        } // End Get FieldMin
        public double[] FieldMax
        {
            get { return _dblFieldMax; }
        } // End Get FieldMax
        /// <summary>
        /// Setting an entry nonzero queues that field for WriteDataToLCR. WriteDataToLCR writes
        /// only nonzero entries and zeroes each one after a successful write.
        /// </summary>
        public byte[] FieldChanged
        {
            get { return _bytFieldChanged; }
        } // End Get FieldChange
        /// <summary>
        /// Assigned by callers. The refresh thread reads the reference on each screen-field pass,
        /// so a replaced array takes effect on the next pass.
        /// </summary>
        public clsLCPAPI.LCR_FIELDS[] RefreshSet
        {
            get { return _intRefreshSet; }
            set { _intRefreshSet = value; }
        } // End Set RefreshSet
        /// <summary>
        /// LCRConnect sets this to "MM/DD/YY" or "DD/MM/YY" from the device's date-format byte.
        /// </summary>
        public string DateFormat
        {
            get { return _strDateFormat; }
            set { _strDateFormat = value; }
        } // End Set DateFormat
        /// <summary>
        /// A value set here changes volume scaling only until the next VolumeToASCIIZ call rereads
        /// the device while connected.
        /// </summary>
        public int DecimalPlaces
        {
            get { return _intDecimalPlaces; }
            set { _intDecimalPlaces = value; }
        } // End Set DecimalPlaces
        /// <summary>
        /// Raw status byte from the last successful status read. LCPSendCommandCode masks it with
        /// the SWITCH and STATE values of LCR_MACHINE_STATUS.
        /// </summary>
        public byte DeviceStatus
        {
            get { return _bytDeviceStatus; } 
        } // End Get DeviceStatus
        public byte PrinterStatus
        {
            get { return _bytPrinterStatus; } 
        } // End Get PrinterStatus
        /// <summary>
        /// Bit flags from the last status read. LCPSendCommandCode treats any bit of 0xF87F as a
        /// fatal delivery error.
        /// </summary>
        public int DeliveryStatus
        {
            get { return _intDeliveryStatus; } 
        } // End Get DeliveryStatus
        /// <summary>
        /// Bit flags from the last status read. LCPSendCommandCode tests 0x0408 to tell an active
        /// or started delivery, and 0x0001 for a ticket that was not fully printed.
        /// </summary>
        public int DeliveryCode
        {
            get { return _intDeliveryCode; } 
        } // End Get DeliveryCode
        /// <summary>
        /// -1 means the device reported a level above 100. With that value, every field's security
        /// counts as above the session level in WriteDataToLCR.
        /// </summary>
        public short CurrentSecurity
        {
            get { return _intCurrentSecurity; } 
        } // End Get CurrentSecurity
        /// <summary>
        /// Address used by the field, status and command calls. It changes on connect, on
        /// disconnect, in LCPSetDeviceAddress, and in the device-type case of WriteDataToLCR.
        /// </summary>
        public byte Node {
            get { return _bytNode; }
        }
        /// <summary>
        /// LCRConnect takes its node as an argument rather than reading this value.
        /// </summary>
        public byte SpecifiedNode
        {
            get { return _bytSpecifiedNode; }
            set { _bytSpecifiedNode = value; }
        }
        #endregion
        #region Support for using flattened integer array for tax on taxes
        //************************
        // Method: GetTaxOnTax()
        //************************
        public UInt32 GetTaxOnTax(int intIndex)
        {
            try {
                _log.Debug("START: GetTaxOnTax");
           // An index outside 0 to 9 throws IndexOutOfRangeException, which is logged, and the
           // method then returns 0. A zero result therefore means either a stored zero or a bad
           // index.
           return _intTaxOnTax[intIndex];
            }
            catch (Exception ex) {
                _log.ErrorException(ex.Message, ex);
            } // End of try:catch block
            finally {
               _log.Debug("END: GetTaxOnTax");
            }
            return 0;
            //
            //  End of method
            //
        } // End of method GetTaxOnTax ()
        #endregion
        #region Support for using flattened integer array for tax on taxes
        //************************
        // Method: SetTaxOnTax()
        //************************
        public void SetTaxOnTax(int intIndex, UInt32 intTaxOnTax)
        {
            try {
                _log.Debug("START: SetTaxOnTax");
                // An index outside 0 to 9 is logged and the value dropped. The caller gets no
                // signal that nothing was stored.
                _intTaxOnTax[intIndex] = intTaxOnTax;
            }
            catch (Exception ex) {
                _log.ErrorException(ex.Message, ex);
            } // End of try:catch block
            finally {
               _log.Debug("END: SetTaxOnTax");
            }
            //
            //  End of method
            //
        } // End of method SetTaxOnTax ()
        #endregion
        #region Support for connecting with and installing the LCR with the CLP DLL
        //***********************
        // Method: LCRConnect()
        //***********************
        public bool LCRConnect(byte bytNode, bool blnShowFeedback)
        {
            byte bytReturn = 0;
            // These defaults reach LCPInstall only when the serial settings key is missing. Baud
            // index 2 also survives when the stored baud is not one of the six rates in the table.
            byte bytBaudRate = 2;
            byte bytTXEnable = 2;
            byte bytRetries = 3;
            byte bytDevice = 255;
            int intDeviceType = 0;
            byte[] bytArray = null;
            ushort intResponseTimeout = 2000;
            string strName = "";
            string strPortName = "";
            byte bytDeviceType = 0;
            byte[] bytUser1 = new byte[255];
            IntPtr ptrUser1;
            int intPortNumber = 0;
            int intIPPort = 0;
            int intNetworkIPPort = 0;
            string strNetworkIPAddr = "";

            // Returns true only at the point where the refresh thread has been started. Every
            // failure after the link opens goes through LCRDisconnect, which closes it again.
            try { 
               _log.Debug("START: LCRConnect");
                // Cleared first, so a failed attempt leaves IsConnected false and a refresh loop
                // from an earlier connection sees false at its next check.
                _blnConnected = false;
                _blnPOSInstalled = false;
                _bytNode = bytNode;

                //
                // Start with a registration process on the PC, if a connection was not made previously.
                //
                clsLCPAPI.LCP02Close();

                // Only 0 selects the serial branch. Any other value besides NOT_SET is handled by
                // the IP branch below.
                COMMUNICATION_TYPE commType = LCPGetCommTypeSetting();
                if(commType == COMMUNICATION_TYPE.NOT_SET)
                {
                    _log.Info("LCRComm: Communication settings are not set.");
                    // Missing settings are reported both in a modal message box and through the
                    // status event. The method then returns before any install call.
                    MessageBox.Show("The LCP communication settings are incomplete. Goto Tools->Setup Communication to configure settings.", "EZCommand");
                    UpdateStatus("The LCP communication settings are not set.", false, true, true);
                    return false;
                }

                // LCPGetSerialCommSettings returns true even when its key is missing, so a missing
                // key never reaches the else branch here; the defaults above are used instead.
                if(commType == COMMUNICATION_TYPE.SERIAL_COMMUNICATION)
                {
                    if (LCPGetSerialCommSettings(ref strPortName, ref bytBaudRate, ref bytTXEnable, ref bytRetries, ref intResponseTimeout))
                    {
                        strName = "EZCommand";

                        // Trim removes colons from both ends before exactly one is appended, so
                        // "COM3" and "COM3::" both become "COM3:". An empty name becomes ":".
                        strPortName = strPortName.Trim(':');
                        strPortName += ":";
                        // UnicodeEncoding produces UTF-16 little-endian bytes, two per character,
                        // so "COM3:" becomes a 10-byte array for LCPInstall.
                        UnicodeEncoding uni = new UnicodeEncoding();
                        bytArray = uni.GetBytes(strPortName);

                        // LCP_Default marks the link as serial. The field, status and command
                        // methods test this version to decide whether to pass a null address
                        // pointer.
                        _ipAddr = new clsLCPAPI.LCPIP_ADDR(clsLCPAPI.LCP_IPVERSION.LCP_Default);
                        bytReturn = clsLCPAPI.LCPInstall(intPortNumber, strName, bytDevice, bytArray, bytBaudRate, bytTXEnable, intResponseTimeout, bytRetries);
                    }
                    else
                    {
                        return false;
                    }
                }
                else  //IP Communication
                {
                    // Returns false only when the LCP settings key is missing. Missing values
                    // inside the key fall back to port 0 and a null address.
                    if(LCPGetIPCommSettings(ref intIPPort, ref strNetworkIPAddr, ref intNetworkIPPort) )
                    {
                        strName = "EZCommand";

                        // The IP install takes the local port. The device's address and port are
                        // registered separately, and only after the install succeeds.
                        bytReturn = clsLCPAPI.LCPIPInstall(intPortNumber, strName, bytDevice, intResponseTimeout, bytRetries, intIPPort);

                        if(bytReturn == 0)
                        {
                            _ipAddr = new clsLCPAPI.LCPIP_ADDR(clsLCPAPI.LCP_IPVERSION.LCP_IPv4);

                            // Remove white spaces in the string
                            strNetworkIPAddr = strNetworkIPAddr.Replace(" ", "");
                            // Parse gives the address bytes in network order, and BitConverter
                            // reads them in machine order, so on a little-endian PC the first
                            // octet lands in the lowest byte of IPv4. A malformed or null address
                            // throws here, and the outer catch disconnects and reports the
                            // message.
                            _ipAddr.IPv4 = BitConverter.ToUInt32(System.Net.IPAddress.Parse(strNetworkIPAddr).GetAddressBytes(), 0);

                            // The native call takes a pointer, so the address is copied into
                            // unmanaged memory, passed, and freed straight afterwards. The same
                            // allocate, copy, call and free sequence repeats in every method that
                            // talks to the device.
                            IntPtr unmanagedPointer = Marshal.AllocHGlobal(Marshal.SizeOf(_ipAddr));
                            Marshal.StructureToPtr(_ipAddr, unmanagedPointer, false);

                            // Ties the node number to the configured network address and port. Its
                            // return code replaces the install result.
                            bytReturn = clsLCPAPI.LCPMakeIPNodeKnown(bytNode, unmanagedPointer, intNetworkIPPort);


                            _log.Info("Trying to release native memory loc 24.");
                            if (unmanagedPointer != System.IntPtr.Zero) {
                               Marshal.FreeHGlobal(unmanagedPointer);
                               unmanagedPointer = System.IntPtr.Zero;
                            }
                            _log.Info("Success releasing native memory loc 24.");

                        }
                    }
                    else
                    {
                        return false;
                    }
                }

                //
                // If registration was successful, test the connection to the device we want to
                // communicate with by "getting" the product information.
                //
                if ( bytReturn == 0)
                {
                    // The product query serves as a test request. Its members buffer is sized for
                    // 16 products and the device-type buffer for one byte.
                    IntPtr ptrProductMembers = Marshal.AllocHGlobal(LCR6_PRODUCT_COUNT);
                    IntPtr pTmpDevice = Marshal.AllocHGlobal(1);
                    bytReturn = clsLCPAPI.LCPGetProductInformation(bytNode, pTmpDevice, ptrProductMembers);
                    // The device type is taken as the code of the first character read from the
                    // one-byte buffer. Only the value 6 leads to the abort call below.
                    intDeviceType = System.Convert.ToInt32(PtrToStringCodePage(pTmpDevice, 1).ToCharArray()[0]);
                    // The abort is attempted only when the product query returned 0 and reported
                    // type 6.
                    if ( bytReturn == 0 && intDeviceType == 6)
                    {
                        IntPtr unmanagedPointer = Marshal.AllocHGlobal(Marshal.SizeOf(_ipAddr));
                        Marshal.StructureToPtr(_ipAddr, unmanagedPointer, false);
                        // Only the LCR600 can do an abort
                        LcpFileApi.LCPabort(bytNode, unmanagedPointer);

                        _log.Info("Trying to release native memory loc 26.");
                        if (unmanagedPointer != System.IntPtr.Zero) {
                           Marshal.FreeHGlobal(unmanagedPointer);
                           unmanagedPointer = System.IntPtr.Zero;
                        }
                        _log.Info("Success releasing native memory loc 26.");

                    }

                    _log.Info("Trying to release native memory loc 27.");
                    if (ptrProductMembers != System.IntPtr.Zero) {
                       Marshal.FreeHGlobal(ptrProductMembers);
                       ptrProductMembers = System.IntPtr.Zero;
                    }
                    _log.Info("Success releasing native memory loc 27.");

                    _log.Info("Trying to release native memory loc 28.");
                    if (pTmpDevice != System.IntPtr.Zero) {
                       Marshal.FreeHGlobal(pTmpDevice);
                       pTmpDevice = System.IntPtr.Zero;
                    }
                    _log.Info("Success releasing native memory loc 28.");

                    // The registration is removed again after the test, whatever the test
                    // returned, before the open step below.
                    clsLCPAPI.LCPUninstall();
                }

                // The open step runs whatever the earlier steps returned, and its code replaces
                // bytReturn. The success check below therefore depends on the open result alone.
                if (commType == COMMUNICATION_TYPE.SERIAL_COMMUNICATION)
                {
                    ptrUser1 = Marshal.AllocHGlobal(Marshal.SizeOf(bytUser1[0]) * bytUser1.Length);
                    // The serial open passes the node as both of its first two arguments and
                    // reports the device type through bytDeviceType.
                    bytReturn = clsLCPAPI.LCP02Open(bytNode, bytNode, out bytDeviceType, out ptrUser1);
                }
                else if(commType == COMMUNICATION_TYPE.IP_COMMUNICATION)
                {
                    // The IP open uses the local port read from the registry.
                    bytReturn = clsLCPAPI.LCP02IPOpen(intIPPort);

                    if(bytReturn == 0) //Success
                    {
                        IntPtr unmanagedPointer = Marshal.AllocHGlobal(Marshal.SizeOf(_ipAddr));
                        Marshal.StructureToPtr(_ipAddr, unmanagedPointer, false);
                        // Registers one node, the count argument 1, at the network port and
                        // address. Each following step runs only when the previous one returned 0,
                        // so bytReturn ends up holding the first nonzero code or 0.
                        if ((bytReturn = clsLCPAPI.LCP02RegisterIPNodes(intNetworkIPPort, unmanagedPointer, 1,
                            250)) == 0)
                        {
                            // Field parameters 0, 1 and 2 are requested in that order. The link
                            // counts as open only when all three succeed.
                            if ((bytReturn = clsLCPAPI.LCP02IPGetFieldParameter(bytNode, unmanagedPointer, 
                                (byte)0)) == 0)
                            {
                                if ((bytReturn = clsLCPAPI.LCP02IPGetFieldParameter(bytNode, unmanagedPointer, 
                                    (byte)1)) == 0)
                                {
                                    bytReturn = clsLCPAPI.LCP02IPGetFieldParameter(bytNode, unmanagedPointer, 
                                        (byte)2);
                                }
                            }
                        }

                        _log.Info("Trying to release native memory loc 30.");
                        if (unmanagedPointer != System.IntPtr.Zero) {
                           Marshal.FreeHGlobal(unmanagedPointer);
                           unmanagedPointer = System.IntPtr.Zero;
                        }
                        _log.Info("Success releasing native memory loc 30.");

                    }
                }

                _log.Info("Connection attempt on node " + Convert.ToString(bytNode) + ", return code = " + Convert.ToString(bytReturn));

                // On any nonzero code the link is closed again. The status event fires only when
                // the caller passed blnShowFeedback.
                if ( bytReturn != 0)
                {
                    clsLCPAPI.LCP02Close();
                   if (blnShowFeedback == true)
                   {
                       UpdateStatus("LCR connection failed.  LCR Error = " + Convert.ToString(bytReturn), false, false, true);
                   }
                    return false;
                } // End if ( bytReturn != 0 )

                // Marked connected before the loading steps below. If any of them fails,
                // LCRDisconnect clears the flag again.
                _blnConnected = true;

                //
                // Invoke LCR found callback.
                //
                LCRFound.Invoke();

                //
                // Retrieve the field information, a string of all the types, a string of all the lengths, and construct a
                // field handle list out of it
                //
                if ((ProcessFieldInformation() && ProcessVersion() && ProcessPOS()) == true)
                {
                    // Reached only when all three loaders succeed. && runs them left to right and
                    // stops at the first false. That order matters: ProcessVersion and ProcessPOS
                    // read fields whose formatting needs the type table from
                    // ProcessFieldInformation, and ProcessPOS uses HideLCR600Fields and
                    // ProductCount, which ProcessVersion sets.
                    _strDateFormat = LCPGetField(clsLCPAPI.LCR_FIELDS.LCRF_DateFormat_UL);
                    if (_strDateFormat != "")
                    {
                        // The date-format field arrives as one raw byte: code 0 selects MM/DD/YY
                        // and any other code selects DD/MM/YY.
                        if ((_strDateFormat.ToCharArray()[0]) == 0)
                        {
                            _strDateFormat = "MM/DD/YY";
                        }
                        else
                        {
                            _strDateFormat = "DD/MM/YY";
                        } 

                        //
                        // Retrieve decimal place information.
                        //
                        string strDecimals = LCPGetField(clsLCPAPI.LCR_FIELDS.LCRF_Decimals_WM);
                        if (strDecimals != "")
                        {
                            // The first character's code is the number of decimals; for example a
                            // raw byte 1 becomes the text "1" and parses to 1. TryParse of a
                            // byte's decimal text always succeeds, while a character above 255
                            // would throw in Convert.ToByte and end in the catch below.
                            if (int.TryParse((Convert.ToByte(strDecimals.ToCharArray()[0])).ToString(), out _intDecimalPlaces))
                            {
                                //
                                // Start the LCR refresh thread
                                //
                                LCRRefreshThreadStart();
                                return true;
                            } //End if (int.TryParse((Convert.ToByte(strDecimals.ToCharArray()[0])).ToString(), out _intDecimalPlaces))
                        } //End if (strDecimals != "")

                    } //End if (_strDateFormat != "")

                }
                // Reached when a loader failed or the date or decimals field came back empty. The
                // link is closed and security reset, and Node keeps the attempted value.
                LCRDisconnect(bytNode);
            } // End of try block
            catch (Exception ex)
            {
               _log.ErrorException(ex.Message, ex);
                // LCRDisconnect stores its argument as the node, so a connect that throws leaves
                // Node at 0.
                LCRDisconnect(0);
               // Reported whether or not blnShowFeedback was set.
               UpdateStatus("LCR connection failed.  Error = " + ex.Message, false, false, true);
            } // End of try:catch block
            finally {
               _log.Debug("END: LCRConnect");
            }
            // Also reached after a caught exception. Only the path through the refresh-thread
            // start returns true.
            return false;

            //
            // End of method LCRConnect()
            //
        } // End of method LCRConnect ()
        //****************************
        // Method: LCRDisconnect()
        //****************************
        public void LCRDisconnect(byte bytNode)
        {
            try
            {
               _log.Debug("START: LCRDisconnect");
               // The argument becomes Node even though the link is closing.
               _bytNode = bytNode;
               // IsConnected goes false before the close, so the refresh loop exits at its next
               // check.
               _blnConnected = false;
               clsLCPAPI.LCP02Close();

               // Security levels return to the default of 100. Field types from the last
               // connection stay as they were.
               for (int i = 0; i < LCRComm.DEFAULT_FIELD_COUNT; i++)
               {
                  _bytFieldSecurity[i] = LCRComm.LIVE_UPDATE_INTERVAL;
               }

               _intCurrentSecurity = LCRComm.LIVE_UPDATE_INTERVAL;
            } // End of try block
            catch (Exception ex)
            {
               _log.ErrorException(ex.Message, ex);
            } // End of try:catch block
            finally {
               _log.Debug("END: LCRDisconnect");
            }

            //
            // End of method LCRDisconnect ()
            //
        } // End of method LCRDisconnect ()
        #endregion
        #region Support for screen field storage and transfer from the LCR
        //****************************
        // Method: ClearFields()
        //****************************
        public void ClearFields(Control.ControlCollection ccnWalk)
        {
            try{
               _log.Debug("START: ClearFields");
                foreach (Control ctlWalk in ccnWalk)
                {
                    // These three combos are skipped and keep their contents while the rest of the
                    // screen is cleared.
                    if ((ctlWalk.Name == "cboRegCSCalibrationNumber") ||
                        (ctlWalk.Name == "cboRegPDProduct") ||
                        (ctlWalk.Name == "cboRegCSPointNumber"))
                    {
                        continue;
                    }

                    // Group boxes and panels, recognised by the name prefix gbx or pnl, are
                    // cleared recursively. Other containers are not entered, so their children
                    // keep their text.
                    if ((ctlWalk.Name.StartsWith("gbx")) ||
                        (ctlWalk.Name.StartsWith("pnl")))
                    {
                        ClearFields(ctlWalk.Controls);
                        continue;
                    }
                
                    // Matched on the exact runtime type name, so a subclass of TextBox or C1Combo
                    // is left unchanged.
                    switch (ctlWalk.GetType().Name)
                    {
                        case "TextBox":
                            {
                                ctlWalk.Text = "";
                                break;
                            }
                        case "C1Combo":
                            {
                                ((C1Combo)ctlWalk).Text = "";
                                break;
                            }
                    } // End switch (ctlWalk.GetType().ToString())
                } // End foreach (Control ctlWalk in ccnWalk)
            } // End of try block
            catch (Exception ex)
            {
               _log.ErrorException(ex.Message, ex);
            } // End of try:catch block
            finally {
               _log.Debug("END: ClearFields");
            }

            //
            // End of method ClearFields ()
            //
        } // End of method ClearFields ()
        //****************************
        // Method: GetComboBoxFieldDefault()
        //****************************
        public int GetComboBoxFieldDefault(clsLCPAPI.LCR_FIELDS intFieldType)
        {
            try{
                _log.Debug("START: GetComboBoxFieldDefault");
                // Gives the index a combo should show for a field: 1 for the decimals field, 0 for
                // the listed date, calibration and POS fields, and -1 for any other field.
                switch (intFieldType)
                {
                    case clsLCPAPI.LCR_FIELDS.LCRF_Decimals_WM:
                        {
                            return 1;
                        }
                    case clsLCPAPI.LCR_FIELDS.LCRF_DateFormat_UL:
                    case clsLCPAPI.LCR_FIELDS.LCRF_CalibrationNumber_NE:
                    case clsLCPAPI.LCR_FIELDS.LCRF_POSProductCalibration:
                    case clsLCPAPI.LCR_FIELDS.LCRF_POSTaxCategory:
                    case clsLCPAPI.LCR_FIELDS.LCRF_POSTaxType:
                    case clsLCPAPI.LCR_FIELDS.LCRF_POSCashDiscountNumber:
                    case clsLCPAPI.LCR_FIELDS.LCRF_POSVolumeDiscountNumber:
                    case clsLCPAPI.LCR_FIELDS.LCRF_POSMiscChargeNumber:
                        {
                            return 0;
                        }
                }
                return -1;
            } // End of try block
            catch (Exception ex)
            {
               _log.ErrorException(ex.Message, ex);
            } // End of try:catch block
            finally {
               _log.Debug("END: GetComboBoxFieldDefault");
            }

            return -1;
            //
            // End of method GetComboBoxFieldDefault ()
            //
        } // End of method GetComboBoxFieldDefault ()

        #region Cross Thread Aware Versions - This should solve a systemic problem
        //*************************************
        // Method: RetrieveDataFromLCRWrapper()
        //*************************************
        public LCR_READ_STATUS RetrieveDataFromLCR(Control.ControlCollection ccnControls)
        {
           // Passes a throwaway counter by reference and false for the flag; whatever the overload
           // counts is discarded.
           int intDummy = 0;

           try {
               _log.Debug("START: RetrieveDataFromLCRWrapper");
                // Exceptions that escape the overload are logged here and turned into LR_FAIL.
                return RetrieveDataFromLCR(ccnControls, ref intDummy, false);
           }
           catch(Exception ex) {
              _log.ErrorException(ex.Message, ex);
           } // End of try:catch block
           finally {
              _log.Debug("END: RetrieveDataFromLCRWrapper");
           }

           //
           // End of method RetrieveDataFromLCRWrapper ()
           //
           return LCR_READ_STATUS.LR_FAIL;
        } // End of method RetrieveDataFromLCRWrapper ()
        #endregion

        #region Cross Thread Aware Version with Logic - This should solve a systemic problem
        //*************************************
        // Method: WriteDataToLCRWrapper()
        //*************************************
        public LCR_WRITE_STATUS WriteDataToLCR(Control.ControlCollection ccnControls)
        {
           bool blnError = false;
           int intTAG = 0;
           LCR_WRITE_STATUS intReturn = LCR_WRITE_STATUS.LW_FAIL;
           string strValue = "";
           string strError = "";

           lock(this) // Prevent race condition with refresh thread
           {
               // The lock is reentrant on one thread. The recursive calls for nested containers,
               // and the LCPSetField calls that lock again, therefore proceed, while the refresh
               // thread waits until the whole walk is done.
               try {
                  _log.Debug("START: WriteDataToLCR");
                   // Nothing is written while disconnected. IsConnected is checked again for each
                   // control below, because it can change while the walk is running.
                   if ( _blnConnected == false)
                   {
                       return LCR_WRITE_STATUS.LW_FAIL;
                   } // End if ( _blnConnected == false)

                  //
                  // Update the control fields
                  //
                    foreach (Control ctlWalk in ccnControls)
                    {
                       // Every control loses its error colouring before it is considered,
                       // containers included. Passing false keeps any ERROR text, which the
                       // TextBox branch below clears when the field is still queued.
                       ClearErrorBackground(ctlWalk, false);

                        // Containers are walked recursively. A failure inside one aborts the whole
                        // write immediately, and errors inside are carried up through blnError.
                        if ((ctlWalk.Name.StartsWith("gbx")) || (ctlWalk.Name.StartsWith("pnl")))
                        {
                            intReturn = WriteDataToLCR(ctlWalk.Controls);
                            if (intReturn == LCR_WRITE_STATUS.LW_FAIL)
                            {
                                return LCR_WRITE_STATUS.LW_FAIL;
                            } // End if (intReturn == LCR_WRITE_STATUS.LW_FAIL)
                            if (intReturn == LCR_WRITE_STATUS.LW_SUCCEED_WITH_ERRORS)
                            {
                                blnError = true;
                            } // End if (intReturn == LCR_WRITE_STATUS.LW_SUCCEED_WITH_ERRORS)

                            continue;
                        } // End if ((ctlWalk.Name.StartsWith("gbx")) || (ctlWalk.Name.StartsWith("pnl")))
                    
                        // Only enabled controls with a Tag take part. A disabled control keeps its
                        // FieldChanged flag for a later write.
                        if ((ctlWalk.Tag != null)&&(ctlWalk.Enabled == true))
                        {
                            if (IsConnected == false)
                            {
                                // Leaving the loop stops the walk of this collection. The method
                                // then returns a status that covers only the controls already
                                // processed.
                                break;
                            }

                            // The Tag holds the field number, optionally followed by a comma and a
                            // second value, and then an optional '|' suffix; "45,2|x" yields field
                            // 45. A non-numeric field number throws in Int32.Parse and ends the
                            // write as LW_FAIL.
                            string strTAG = ctlWalk.Tag.ToString().Split('|')[0];
                            strTAG = strTAG.Split(',')[0];
                            intTAG = Int32.Parse(strTAG);

                            //
                            // Only update if we have to
                            //
                            if (FieldChanged[intTAG] != 0)
                            {

                                // This walk never writes these fields. continue leaves their
                                // FieldChanged flag set.
                                switch ((clsLCPAPI.LCR_FIELDS)intTAG)
                                {
                                    case clsLCPAPI.LCR_FIELDS.LCRF_Temp_WM:
                                    case clsLCPAPI.LCR_FIELDS.LCRF_ProverQty_WM:
                                    case clsLCPAPI.LCR_FIELDS.LCRF_LinearProverQty_WM:
                                    case clsLCPAPI.LCR_FIELDS.LCRF_PricePreset:
                                    case clsLCPAPI.LCR_FIELDS.LCRF_POSTaxValue:
                                    case clsLCPAPI.LCR_FIELDS.LCRF_POSTaxType:
                                    case clsLCPAPI.LCR_FIELDS.LCRF_POSTaxHeader:
                                    case clsLCPAPI.LCR_FIELDS.LCRF_POSCashDiscountPercent:
                                    case clsLCPAPI.LCR_FIELDS.LCRF_POSCashDiscountPerUnit:
                                    case clsLCPAPI.LCR_FIELDS.LCRF_POSCashDiscountDays:
                                    case clsLCPAPI.LCR_FIELDS.LCRF_POSVolumeDiscountPercent:
                                    case clsLCPAPI.LCR_FIELDS.LCRF_POSVolumeDiscountPerUnit:
                                    case clsLCPAPI.LCR_FIELDS.LCRF_POSVolumeDiscountAmount:
                                        continue;
                                } // End switch ( intTAG )

                                if ( intTAG == (int)clsLCPAPI.LCR_FIELDS.HEADER )  // Header line: 29 selects the line
                                {
                                    strTAG = "29";
                                    // For a header control, the value after the comma in its Tag
                                    // is written first; for example a Tag ending in ",3" sends
                                    // "3". A Tag without a comma throws here, and a failed write
                                    // returns LW_FAIL for the whole walk.
                                    string strProduct = ctlWalk.Tag.ToString().Split('|')[0];
                                    strProduct = strProduct.Split(',')[1];
                                    if ( LCPSetField((clsLCPAPI.LCR_FIELDS)Int32.Parse(strTAG), strProduct) == false )
                                    {
                                        return LCR_WRITE_STATUS.LW_FAIL;
                                    }
                                }

                                // strValue starts empty, so a control type not matched below, or a
                                // combo with no text, sends an empty value.
                                strValue = "";
                                switch (ctlWalk.GetType().Name)
                                {
                                    case "TextBox":
                                    {
                                        // Read-only text boxes are never written, and their flag
                                        // is left set.
                                        if (((TextBox)ctlWalk).ReadOnly)
                                        {
                                            continue;
                                        }
                                        else if (ctlWalk.Text.Contains("--"))
                                        {
                                            // Text containing "--" counts as no value. The flag is
                                            // cleared and nothing is written.
                                            FieldChanged[intTAG] = 0;
                                            continue;
                                        }
                                        else if (ctlWalk.Text.Contains("ERROR"))
                                        {
                                            // Error text left by a previous failed write is
                                            // cleared together with the flag, so the field is not
                                            // sent again until it is queued again.
                                            ctlWalk.Text = "";
                                            FieldChanged[intTAG] = 0;
                                            continue;
                                        }
                                        else
                                        {
                                            strValue = ((TextBox)ctlWalk).Text;
                                        }
                                        break;
                                    } // End of case TextBox

                                    case "C1Combo":
                                    {
                                        // An empty combo sends an empty string.
                                        // POSMiscChargeNumber is the exception: it goes on to the
                                        // index branches below even when its text is empty.
                                        if ((((C1Combo)ctlWalk).Text == "") &&
                                            Convert.ToByte(intTAG) != (int)clsLCPAPI.LCR_FIELDS.LCRF_POSMiscChargeNumber)
                                        {
                                            break;
                                        }

                                        // The discount-number combos send their displayed text
                                        // rather than an index.
                                        if (Convert.ToByte(intTAG) == (int)clsLCPAPI.LCR_FIELDS.LCRF_POSCashDiscountNumber)
                                        {
                                            strValue = ctlWalk.Text;
                                        } // End if (Convert.ToByte(intTAG) == LCRF_POSCashDiscountNumber)
                                        else if (Convert.ToByte(intTAG) == (int)clsLCPAPI.LCR_FIELDS.LCRF_POSVolumeDiscountNumber)
                                        {
                                            strValue = ctlWalk.Text;
                                        } // End if (Convert.ToByte(intTAG) == LCRF_POSVolumeDiscountNumber)
                                        else if (Convert.ToByte(intTAG) == (int)clsLCPAPI.LCR_FIELDS.LCRF_POSTaxType)
                                        {
                                            // Tax type sends SelectedIndex plus one; for example
                                            // index 0 sends "1".
                                            strValue = (((C1Combo)ctlWalk).SelectedIndex + 1).ToString();
                                        } // End if (Convert.ToByte(intTAG) == LCRF_POSTaxType)
                                        else if ((Convert.ToByte(intTAG) == (int)clsLCPAPI.LCR_FIELDS.LCRF_POSCashDiscountApply) && HideLCR600Fields)
                                        {
                                            // With LCR600 fields hidden, indexes above 2 are
                                            // shifted up by one, so index 3 sends "4" and the
                                            // value 3 is never sent. Indexes 0 to 2 are sent
                                            // unchanged.
                                            if (((C1Combo)ctlWalk).SelectedIndex > 2)
                                            {
                                                strValue = (((C1Combo)ctlWalk).SelectedIndex + 1).ToString();
                                            }
                                            else
                                            {
                                                strValue = ((C1Combo)ctlWalk).SelectedIndex.ToString();
                                            }
                                        }
                                        else
                                        {
                                            // All other combos send their zero-based SelectedIndex
                                            // as text.
                                            strValue = ((C1Combo)ctlWalk).SelectedIndex.ToString();
                                        }
                                        break;
                                    } // End of case C1Combo

                                    case "C1DateEdit":
                                    case "DateTimePicker":
                                    {
                                        // AM and PM markers are stripped, so a 12-hour display
                                        // such as "10:30 PM" is sent as "10:30".
                                        strValue = ctlWalk.Text.Replace(" PM","").Replace(" AM","");
                                        break;
                                    } // End of case C1DateEdit
                                } // End switch (ctlWalk.GetType().Name)

                                // The field number is narrowed to a byte here. A tag above 255
                                // throws, and the walk ends as LW_FAIL.
                                if ( LCPSetField((clsLCPAPI.LCR_FIELDS)(Convert.ToByte(intTAG)), strValue, out strError)
                                     == false)
                                {
                                    //
                                    // Special case for Device Address failing on LCR600
                                    //
                                    if (intTAG == (int)clsLCPAPI.LCR_FIELDS.LCRF_DeviceType_AB && strValue == "0")
                                    {
                                        // A failed write of "0" to the device-type field raises
                                        // NodeChange(250) and switches Node to 250 instead of
                                        // marking the control in error.
                                        NodeChange(250);
                                        _bytNode = 250;
                                    }
                                    else
                                    {
                                        bool blnSecurityError = false;
                                        // A security error means the field's level is above the
                                        // session's current level, or the field has level 9.
                                        blnSecurityError = ((FieldSecurity[intTAG] > CurrentSecurity) ||
                                                            (FieldSecurity[intTAG] == 9));
                                        // A failure whose text contains "35" on such a field is
                                        // passed over: no colour, no error text, and the flag
                                        // stays set. Any other failure on a visible, enabled
                                        // control marks the write as partly failed.
                                        if ((ctlWalk.Visible) && (ctlWalk.Enabled) &&
                                            !((strError.Contains("35"))
                                              && blnSecurityError))
                                        //Checks for the security error if user is editing
                                        // a parameter with out of security level.
                                        {
                                            blnError = true;
                                            SetErrorBackground(ctlWalk);
                                            if (ctlWalk.GetType().Name == "TextBox")
                                            {
                                                // Only text boxes show the error text in place of
                                                // their value. Combos only get the error colour.
                                                ctlWalk.Text = strError;
                                            } // End if (ctlWalk.GetType().Name == "TextBox")
                                        } // End if ((ctlWalk.Visible) && (ctlWalk.Enabled))
                                    }
                                }
                                else if (intTAG != (int)clsLCPAPI.LCR_FIELDS.HEADER) // Special case
                                {
                                    // Success clears the flag for every field except HEADER.
                                    FieldChanged[intTAG] = 0;
                                } // End if (LCPSetField(...) == false)
                            } // End if (FieldChanged[ intTAG ] != 0)
                        } // End if (ctlWalk.Tag != null)
                    } // End foreach (Control cntWalk in this.Controls)

                    // HEADER's flag is not cleared per control but here, once at the end of each
                    // call, nested container calls included.
                    FieldChanged[(Int32)clsLCPAPI.LCR_FIELDS.HEADER] = 0;

                    if (blnError == true)
                    {
                        return LCR_WRITE_STATUS.LW_SUCCEED_WITH_ERRORS;
                    } // End if (blnError == true)
                    return LCR_WRITE_STATUS.LW_SUCCEED;
               }
               catch (Exception ex)
               {
                  _log.ErrorException(ex.Message, ex);
               } // End of try:catch block
               finally {
                  _log.Debug("END: WriteDataToLCR");
               }
               // Reached only after an exception. The lock is released as the method returns.
               return LCR_WRITE_STATUS.LW_FAIL;
               //
               // End of method WriteDataToLCR ()
               //
           } // lock(this)
        } // End of method WriteDataToLCRWrapper ()
        #endregion
        #endregion

        #region Support for LCR commands - get and set and command code delivery
        //******************************
        // Method: LCPGetCommTypeSetting()
        //******************************
        public COMMUNICATION_TYPE LCPGetCommTypeSetting()
        {
            COMMUNICATION_TYPE commType = COMMUNICATION_TYPE.NOT_SET;

            // The value is read under the current user's LCP settings key, and the stored integer
            // is cast straight to the enum, so 0 means serial and 1 means IP.
            RegistryKey userKey = Registry.CurrentUser.OpenSubKey("Software\\MiveRix\\LCP");

            if (userKey != null)
                commType = (COMMUNICATION_TYPE)userKey.GetValue("IPConfig", -1);
                
            return commType;
        }
        //******************************
        // Method: LCPGetSerialCommSettings()
        //******************************
        public bool LCPGetSerialCommSettings(ref string portName, ref byte baudRate, ref byte txEnable, ref byte retries, ref ushort timeout)
        {
            // The table order defines the baud index handed to the library: the position of the
            // stored rate is returned. For example, 19200 gives index 2 and 115200 gives index 0.
            int[] intBaudArray = { 115200, 57600, 19200, 9600, 4800, 2400 };

            RegistryKey userKey = Registry.CurrentUser.OpenSubKey("Software\\MiveRix\\LCR\\Environment");

            if (userKey != null)
            {
                // A missing PortName leaves an empty name, which LCRConnect turns into ":".
                portName = (string)userKey.GetValue("PortName", "");

                //
                // We are actually using the value of array equal to the index of the Baud value we have stored in the registry.
                // This is because having 6 possible options is outside the scope of an int.
                //

                int currentValue = (int)userKey.GetValue("Baud", 0);
                // The (int) cast above needs a DWORD value; any other registry type throws, and
                // the exception reaches LCRConnect's catch. A rate not in the table leaves
                // baudRate as the caller passed it.
                for (int i = 0; i < intBaudArray.Length; i++)
                {
                    if (intBaudArray[i] == currentValue)
                    {
                        baudRate = (byte)i;
                        break;
                    }
                }
                
                txEnable = Convert.ToByte((userKey.GetValue("TxEnable", 0)));
                retries = Convert.ToByte((userKey.GetValue("Retries", 0)));
                // The timeout goes through Int16, so a stored value above 32767 throws
                // OverflowException in Convert.ToInt16 instead of wrapping.
                timeout = (ushort)(Convert.ToInt16((userKey.GetValue("Timeout", 0))));

                userKey.Close();
            }

            // Returns true even when the key is missing. In that case every ref argument keeps the
            // caller's value.
            return true;
        }
        //******************************
        // Method: LCPGetIPCommSettings()
        //******************************
        public bool LCPGetIPCommSettings(ref int localIPPort, ref string networkIPAddr, ref int networkIPPort)
        {
            bool blnResult = false;
            //Key - declare the registry key to access the settings saved under the current user.
            RegistryKey userKey = Registry.CurrentUser.OpenSubKey("Software\\MiveRix\\LCP");
            //Check if we actually have a key.
            if (userKey != null)
            {
                // Both ports are read with an (int) cast, so they must be stored as DWORDs.
                // Missing values give port 0 and a null address, and a null address then throws
                // during the space removal in LCRConnect.
                localIPPort = (int)userKey.GetValue("IPPort", 0);
                networkIPAddr = (string)userKey.GetValue("IPNetworkAddress", null);
                networkIPPort = (int)userKey.GetValue("IPNetworkPort", 0);
                blnResult = true;
                userKey.Close();
            }
            return blnResult;
        }
        //
        //******************************
        // Method: LCPGetField()
        //******************************
        public string LCPGetField(clsLCPAPI.LCR_FIELDS intLCRField)
        {
            bool blnError = false;
            byte bytError = 0;
            byte bytDevice = 0;
            IntPtr unmanagedData = IntPtr.Zero;

            lock(this) // Prevent race conditions with the refresh thread
            {
               try  {
                  _log.Debug("START: LCPGetField");
                  _log.Info("LCPGetField: , field = " + intLCRField);

                  //
                  // Allocate a buffer
                  //
                  unmanagedData = Marshal.AllocHGlobal(LCRComm.LIVE_UPDATE_INTERVAL);
                  
                  // The 100-byte buffer above receives the raw field. Formatting takes either the
                  // field's length entry or a fixed 9, 4, 2 or 1 bytes from it, depending on the
                  // type. The address pointer stays null on a serial link.
                  IntPtr unmanagedPointer = IntPtr.Zero;
                  if ((int) _ipAddr.IPversion != (int) clsLCPAPI.LCP_IPVERSION.LCP_Default)
                  {
                      unmanagedPointer = Marshal.AllocHGlobal(Marshal.SizeOf(_ipAddr));
                      Marshal.StructureToPtr(_ipAddr, unmanagedPointer, false);
                  }

                  //
                  // Attempt to retrieve the requested data
                  //
                  bytError = clsLCPAPI.LCP02IPMustGetField(_bytNode, unmanagedPointer, (byte)intLCRField, unmanagedData,
                       out bytDevice, 0, 0);


                  _log.Info("Trying to release native memory loc 5.");
                  if (unmanagedPointer != System.IntPtr.Zero) {
                     Marshal.FreeHGlobal(unmanagedPointer);
                     unmanagedPointer = System.IntPtr.Zero;
                  }
                  _log.Info("Success releasing native memory loc 5.");


                  // There are three outcomes. A handled code of 118, 83 or 112 becomes "NOT_USED".
                  // Any other handled code falls through quietly to "ERROR: n". An unhandled code
                  // also ends as "ERROR: n", but CommunicationFailed is raised first.
                  if (bytError != 0)
                  {
                    if (LCPHandleError(bytError, intLCRField) == true)
                     {
                        // LCPSetField accepts "NOT_USED" without writing, so such fields survive a
                        // read-then-write round trip unchanged.
                        if (bytError == 118 ||
                            bytError == 83 ||
                            bytError == 112)
                        {
                           return "NOT_USED";
                        }
                     } // End if (LCPHandleError(bytError, intLCRField) == true)
                     else
                     {  
                        blnError = true;
                     } // End else if (LCPHandleError(bytError, intLCRField) == true)
                  }
                  else
                  {
                     // Formatting depends on FieldType for this field, so it gives correct text
                     // only after ProcessFieldInformation has loaded the types.
                     string strValue = LCRDataToFormattedString(intLCRField, unmanagedData);
                      _log.Info("LCPGetField: value = " + strValue);
                     return strValue;
                  } // End if (bytError != 0)
               }
               catch (Exception ex)
               {
                  _log.ErrorException(ex.Message, ex);
               } // End of try:catch block
               finally {
                  // The buffer is freed on every path, including the early returns inside the try.
                  _log.Info("Trying to release native memory loc 6.");
                  if (unmanagedData != System.IntPtr.Zero) {
                     Marshal.FreeHGlobal(unmanagedData);
                     unmanagedData = System.IntPtr.Zero;
                  }
                  _log.Info("Success releasing native memory loc 6.");

                  _log.Debug("END: LCPGetField");
               }
            } // lock(this)

            // Raised outside the lock, so handlers run without holding this object's monitor.
            if (blnError == true)
            {
               CommunicationFailed();
            } // End if (blnError == true)

            // Also reached after an exception. In that case bytError may still be 0, and the
            // result is "ERROR: 0".
            _log.Info("ERROR: " + bytError);
            return "ERROR: " + bytError;
            //
            // End of method LCPGetField ()
            //
        } // End of method LCPGetField ()

        #region Cross Thread Aware Version - This should solve a systemic problem - No logic
        //******************************
        // Method: LCPSetFieldWrapper()
        //******************************
        public bool LCPSetField(clsLCPAPI.LCR_FIELDS intLCRField, string strValue)
        {
            string strError = "";

            try {
               _log.Debug("START: LCPSetFieldWrapper");
                // The error text is discarded. Callers that need the device code use the
                // three-argument overload.
                return LCPSetField(intLCRField, strValue, out strError);
            }
            catch (Exception ex) {
               _log.ErrorException(ex.Message, ex);
            } // End of try:catch block
            finally {
               _log.Debug("END: LCPSetFieldWrapper");
            }

            return false;
            //
            // End of LCPSetFieldWrapper
            //
        } // End of method LCPSetFieldWrapper ()
        #endregion

        #region Cross Thread Aware Version - This should solve a systemic problem - Has logic

        //******************************
        // Method: LCPSetField()
        //******************************
        public bool LCPSetField(clsLCPAPI.LCR_FIELDS intLCRField, string strValue, out string strError)
        {
            bool blnError = false;
            byte bytError = 0;
            byte bytDevice = 0;
            IntPtr unmanagedData = IntPtr.Zero;
            // strError stays empty on success and for "NOT_USED". It is "ERROR: Invalid value"
            // when conversion fails and "ERROR: n" for a device code.
            strError = "";

            lock(this) // Prevent race conditions with the refresh thread
            {
               try {
                  _log.Debug("START: LCPSetField");

                   // "NOT_USED", as LCPGetField returns for certain codes, is accepted as success
                   // with no device call.
                   if (strValue != "NOT_USED")
                   {
                       //
                       // Convert any numberic fields to their binary equivalent
                       // NOTE: The order of these conversions is very important
                       // because we are dealing with an enumerated variable type
                       // that doesn't have any containment ability (order).
                       //
                       unmanagedData = StringToLCRData(intLCRField, strValue);
                       // A conversion failure returns before the device is contacted and does not
                       // raise CommunicationFailed.
                       if (unmanagedData == IntPtr.Zero)
                       {
                          strError = "ERROR: Invalid value";
                          return false;
                       }


                        _log.Info("LCPSetField: " + intLCRField + ", " + strValue);

                       IntPtr unmanagedPointer = IntPtr.Zero;
                       if ((int)_ipAddr.IPversion != (int) clsLCPAPI.LCP_IPVERSION.LCP_Default)
                       {
                           unmanagedPointer = Marshal.AllocHGlobal(Marshal.SizeOf(_ipAddr));
                           Marshal.StructureToPtr(_ipAddr, unmanagedPointer, false);
                       }

                       //
                       // Attempt to set the data
                       //
                       bytError = clsLCPAPI.LCP02IPSetField(_bytNode, unmanagedPointer, (byte)intLCRField, unmanagedData,
                          out bytDevice, 1);

                        _log.Info("Trying to release native memory loc 7.");
                        if (unmanagedPointer != System.IntPtr.Zero) {
                           Marshal.FreeHGlobal(unmanagedPointer);
                           unmanagedPointer = System.IntPtr.Zero;
                        }
                        _log.Info("Success releasing native memory loc 7.");


                       // Every device error fills strError. Only unhandled codes raise
                       // CommunicationFailed, and only after the lock is released.
                       if (bytError != 0)
                       {
                            if (LCPHandleError(bytError, intLCRField) == false)
                            {  
                               blnError = true;
                            } // End if (LCPHandleError(bytError, intLCRField) == false)

                           strError = "ERROR: " + bytError;
                       }  // End if (bytError != 0)
                       else
                       {
                          return true;
                       }
                   } // if (strValue != "NOT_USED")
                   else
                   {
                      return true;
                   }
               }
               catch (Exception ex)
               {
                  _log.ErrorException(ex.Message, ex);
               } // End of try:catch block
               finally {
                  // The buffer from StringToLCRData is owned here and freed on every path.
                  _log.Info("Trying to release native memory loc 8.");
                  if (unmanagedData != System.IntPtr.Zero) {
                     Marshal.FreeHGlobal(unmanagedData);
                     unmanagedData = System.IntPtr.Zero;
                  }
                  _log.Info("Success releasing native memory loc 8.");
                  _log.Debug("END: LCPSetField");
               }

            } // lock(this)

            if (blnError == true)
            {
               CommunicationFailed();
            } // End if (blnError == true)
            // Reached after device errors and after exceptions. After an exception, strError may
            // still be empty.
            return false;

            //
            // End of method LCPSetField ()
            //
        } // End of method LCPSetField ()
        #endregion
        //*****************************
        // Method: LCPSendCommandCode()
        //*****************************
        public bool LCPSendCommandCode(clsLCPAPI.LCP_COMMANDS intCommand)
        {
            bool blnSendStart = true;
            bool blnResumeDelivery = false;
            bool blnStartPause = false;
            bool blnManualMode = false;
            bool blnPRShowStatus = false;
            byte bytParams = 0;
            byte bytMachineState = 0;
            byte bytError = 0;
            // Evaluates to -30. The counter rises by one per 0.5-second poll and gives up at
            // NUM_STATUS_CHECKS (10), so a RUN waits through up to 40 polls.
            Int32 intStatusCheck = -(COMMAND_WAIT * 30) / COMMAND_WAIT;
            string strTemp;
            string strError = "Other Error";

            try
            {
               _log.Debug("START: LCPSendCommandCode");
               UpdateStatus("Sending command...", true, false, false);
                // DoEvents lets the window repaint the status text and the wait cursor before the
                // blocking device calls that follow.
                Application.DoEvents();

                // The ticket-required field decides which status call is used later. An error
                // reply or "0" selects RetrieveMachineStatus and turns on the ticket and printer
                // checks for RUN; any other reply selects RetrieveDeliveryStatus.
                strTemp = LCPGetField(clsLCPAPI.LCR_FIELDS.LCRF_TicketRequired_WM);

                if (strTemp.StartsWith("ERROR") || (strTemp == "0"))
                {
                    blnPRShowStatus = true;
                }

                switch (intCommand)
                {
                    // Nothing is sent for RUN here. The RUN command is issued in the second
                    // switch, after the status checks.
                    case clsLCPAPI.LCP_COMMANDS.LCRC_RUN:
                        {
                            //
                            // We must check the status of the protocol before issuing run
                            //
                            break;
                        }
                    // PRINT is carried out by issuing LCRC_END_DELIVERY, not LCRC_PRINT. The
                    // second switch then reports it as a PRINT success.
                    case clsLCPAPI.LCP_COMMANDS.LCRC_PRINT:
                        {
                            _log.Info("LCPSendCommandCode: About to issue command = " + intCommand);
                            lock(this) // Don't allow any other thread to get in the way while we are doing this
                            {
                                IntPtr unmanagedPointer = IntPtr.Zero;
                                if ((int)_ipAddr.IPversion != (int) clsLCPAPI.LCP_IPVERSION.LCP_Default)
                                {
                                    unmanagedPointer = Marshal.AllocHGlobal(Marshal.SizeOf(_ipAddr));
                                    Marshal.StructureToPtr(_ipAddr, unmanagedPointer, false);
                                }

                                bytError = clsLCPAPI.LCP02IPIssueCommand(_bytNode, unmanagedPointer, clsLCPAPI.LCP_COMMANDS.LCRC_END_DELIVERY, 1);

                                _log.Info("Trying to release native memory loc 9.");
                                if (unmanagedPointer != System.IntPtr.Zero) {
                                   Marshal.FreeHGlobal(unmanagedPointer);
                                   unmanagedPointer = System.IntPtr.Zero;
                                }
                                _log.Info("Success releasing native memory loc 9.");
                            }

                            if (bytError != 0)
                            {
                               _log.Info("LCPSendCommandCode: Command code failed");
                               UpdateStatus("Send command failed, ERROR:" + bytError, false, false, true);
                                return false;
                            }
                            _log.Info("LCPSendCommandCode: Command code issued successfully = " + intCommand);
                            break;
                        }
                    // Every other command, including STOP and END_DELIVERY, is sent as given in a
                    // single call.
                    default:
                        {
                            //
                            // Just fire and forget all other commands
                            //
                            _log.Info("LCPSendCommandCode: About to issue command = " + intCommand);
                            lock(this) // Don't allow any other thread to get in the way while we are doing this
                            {
                                IntPtr unmanagedPointer = IntPtr.Zero;
                                if ((int)_ipAddr.IPversion != (int) clsLCPAPI.LCP_IPVERSION.LCP_Default)
                                {
                                    unmanagedPointer = Marshal.AllocHGlobal(Marshal.SizeOf(_ipAddr));
                                    Marshal.StructureToPtr(_ipAddr, unmanagedPointer, false);
                                }

                                bytError = clsLCPAPI.LCP02IPIssueCommand(_bytNode, unmanagedPointer, intCommand, 1);


                                _log.Info("Trying to release native memory loc 10.");
                                if (unmanagedPointer != System.IntPtr.Zero) {
                                   Marshal.FreeHGlobal(unmanagedPointer);
                                   unmanagedPointer = System.IntPtr.Zero;
                                }
                                _log.Info("Success releasing native memory loc 10.");
                            }

                            if (bytError != 0)
                            {
                               _log.Info("LCPSendCommandCode: Command code failed");
                               UpdateStatus("Send command failed, ERROR:" + bytError, false, false, true);
                                return false;
                            }
                            _log.Info("LCPSendCommandCode: Command code issued successfully = " + intCommand);
                            break;
                        }
                } // End switch (intCommand)

                // A status read follows every successful send, so the checks below work on current
                // data. A failed read returns false with an error status even though the command
                // was already sent.
                if (bytError == 0)
                {
                    if (blnPRShowStatus == true)
                    {
                        if (RetrieveMachineStatus() == false)
                        {
                           UpdateStatus("Could not retrieve status from LCR, aborting send command.", false, false, true);
                            return false;
                        } // End if (RetrieveMachineStatus() == false)
                    } // End if (blnPRShowStatus == true)
                    else
                    {
                        if (RetrieveDeliveryStatus() == false)
                        {
                            UpdateStatus("Could not retrieve delivery status from LCR, aborting send command.", false, false, true);
                            return false;
                        } // End if (RetrieveDeliveryStatus() == false) 
                    } // End else if (blnPRShowStatus == true)

                    switch (intCommand)
                    {
                        case clsLCPAPI.LCP_COMMANDS.LCRC_RUN:
                            {
                                //
                                // Ensure a ticket can be printed
                                //
                                blnResumeDelivery = ((_intDeliveryCode & 0x0408) != 0x00 ? 
                                    true : false);

                                // Any bit of 0x0408 in the delivery code sets the resume case
                                // above. The switch bits and the state bits are then masked
                                // separately out of the device status byte.
                                bytParams = (byte)(_bytDeviceStatus & Convert.ToByte(clsLCPAPI.LCR_MACHINE_STATUS.LCRSm_SWITCH));
                                bytMachineState = (byte)(_bytDeviceStatus &
                                                          Convert.ToByte(clsLCPAPI.LCR_MACHINE_STATUS.LCRSm_STATE));

                                // A switch value of exactly 5 counts as manual mode, which skips
                                // the printer check and the start pause below.
                                blnManualMode = (bytParams == 5);

                                if (blnSendStart == true)
                                {
                                    blnSendStart = false;
                                    if (blnResumeDelivery == true)
                                    {
                                        // Resuming is refused whenever the machine state is
                                        // anything other than MS_STATE_STOP. This is reported as a
                                        // delivery already being active.
                                        if (bytMachineState != (byte)clsLCPAPI.LCR_MACHINE_STATUS.MS_STATE_STOP)
                                        {
                                           UpdateStatus("A delivery is already active on the selected LCR", false, false, true);
                                            return false;
                                        } // End if (bytMachineState != (byte)clsLCPAPI.LCR_MACHINE_STATUS.MS_STATE_STOP)
                                    }
                                    else //Start a new delivery.
                                    {
                                        // Bit 0x0001 of the delivery code blocks a new delivery
                                        // only while the ticket checks are on.
                                        if ((_intDeliveryCode & 0x0001) != 0x00)
                                        {
                                            if (blnPRShowStatus == true)
                                            {
                                               UpdateStatus("The previous delivery ticket was not fully printed", false, false, true);
                                               return false;
                                            } // End if (blnPRShowStatus == true)
                                        } // End if ((_intDeliveryCode & 0x0001) != 0x00)

                                        // A nonzero printer status blocks the start outside manual
                                        // mode, again only while the ticket checks are on.
                                        if (blnPRShowStatus == true && 
                                             _bytPrinterStatus != 0 && 
                                             blnManualMode == false)
                                        {
                                           UpdateStatus("The printer is not ready", false, false, true);
                                            return false;
                                        } // End if (blnPRShowStatus == true && _bytPrinterStatus != 0 && blnManualMode == false)

                                        // Outside manual mode, a switch value other than 1 means
                                        // RUN is still sent, but the status asks the operator to
                                        // turn the switch, and the method returns true without
                                        // polling.
                                        if ((blnManualMode == false) &&
                                             (bytParams != 1))
                                        {
                                            blnStartPause = true;
                                        } // End if ((blnManualMode == false) && (bytParams != 1))
                                    } // End else if (blnResumeDelivery == true)
                                } // End if (blnSendStart == true)

                                lock(this) // Don't allow any other thread to get in the way while we are doing this
                                {

                                    IntPtr unmanagedPointer = IntPtr.Zero;
                                    if ((int)_ipAddr.IPversion != (int) clsLCPAPI.LCP_IPVERSION.LCP_Default)
                                    {
                                        unmanagedPointer = Marshal.AllocHGlobal(Marshal.SizeOf(_ipAddr));
                                        Marshal.StructureToPtr(_ipAddr, unmanagedPointer, false);
                                    }

                                    bytError = clsLCPAPI.LCP02IPIssueCommand(_bytNode, unmanagedPointer, clsLCPAPI.LCP_COMMANDS.LCRC_RUN, 1);

                                    _log.Info("Trying to release native memory loc 11.");
                                    if (unmanagedPointer != System.IntPtr.Zero) {
                                       Marshal.FreeHGlobal(unmanagedPointer);
                                       unmanagedPointer = System.IntPtr.Zero;
                                    }
                                    _log.Info("Success releasing native memory loc 11.");
                                }

                                if (bytError != 0)
                                {
                                   UpdateStatus("Error issuing command in LCR, Error = " + Convert.ToString(bytError), false, false, true);
                                    return false;
                                } // End if (bytError != 0)

                                // Start-pause and resume both return as soon as RUN is accepted.
                                // Only a plain start waits for the device in the loop below.
                                if (blnStartPause == true)
                                {
                                   UpdateStatus("Turn the red switch on the LCR to RUN to start the delivery", false, false, false);
                                    return true;
                                } // End if (blnStartPause == true)
                                else if (blnResumeDelivery == true)
                                {
                                   UpdateStatus("The delivery has been resumed", false, false, false);
                                    return true;
                                } // End if (blnResumeDelivery == true)

                                // Polls every COMMAND_WAIT. Fatal status bits end the loop with an
                                // error, bits 0x0408 in the delivery code end it with success, and
                                // otherwise the counter moves toward its limit.
                                while (true) {
                                   Thread.Sleep(COMMAND_WAIT);

                                   if (blnPRShowStatus == true)
                                    {
                                        if (RetrieveMachineStatus() == false)
                                        {
                                           UpdateStatus("Could not retrieve status from LCR, aborting send command.", false, false, true);
                                            return false;
                                        } // End if (RetrieveMachineStatus() == false)
                                    } // if (blnPRShowStatus == true)
                                    else
                                    {
                                        if (RetrieveDeliveryStatus() == false)
                                        {
                                            UpdateStatus("Could not retrieve delivery status from LCR, aborting send command.", false, false, true);
                                            return false;
                                        } // End if (RetrieveDeliveryStatus() == false)
                                    } // End of if (blnPRShowStatus == true)

                                    // Later tests overwrite earlier ones, so with both 0x0002 and
                                    // 0x0040 set the message is "Pulser Failure". Mask bits other
                                    // than the three tested keep the text "Check diagnostics for
                                    // details".
                                    if ((_intDeliveryStatus & 0xF87F) != 0x00)
                                    {
                                        bytError = 210;
                                       _log.Info("LCPSendCommandCode: Delivery Fatal Error = " + _intDeliveryStatus);
                                        strError = "Check diagnostics for details";
                                        if ((_intDeliveryStatus & 0x0002) > 0)
                                        {
                                            strError = "Temperature Issue";
                                        } // End if ((_intDeliveryStatus & 0x0002) > 0)
                                        
                                        if ((_intDeliveryStatus & 0x0020) > 0)
                                        {
                                            strError = "Meter Calibration Failure";
                                        } // End if ((_intDeliveryStatus & 0x0020) > 0)
                                        
                                        if ((_intDeliveryStatus & 0x0040) > 0)
                                        {
                                            strError = "Pulser Failure";
                                        } // End if ((_intDeliveryStatus & 0x0040) > 0)

                                        UpdateStatus("Send command failed, " + strError, false, false, true);
                                        return false;
                                    } // End if ((_intDeliveryStatus & 0xF87F) != 0x00)

                                    if ((_intDeliveryCode & 0x0408) != 0x00)
                                    {
                                       UpdateStatus("The delivery has been started", false, false, false);
                                        return true;
                                    } // End if ((_intDeliveryCode & 0x0408) != 0x00)
  
                                    if (bytError == 0)
                                    {
                                        intStatusCheck++;
                                        // Starting from -30, the counter reaches 10 on the 40th
                                        // poll, about 20 seconds plus the time the status reads
                                        // take.
                                        if (intStatusCheck >= NUM_STATUS_CHECKS)
                                        {
                                           _log.Info("LCPSendCommandCode: Status checks timed out");
                                           UpdateStatus("Send command failed, LCR did not change status", false, false, true);
                                            bytError = 211;
                                            return false;
                                        } // End if (intStatusCheck >= NUM_STATUS_CHECKS)
                                    } // End if (bytError == 0)

                                    if (bytError != 0)
                                    {
                                        break;
                                    } // End if (bytError != 0)
                                } // End while (true)

                                break;
                            }
                        // STOP, END_DELIVERY and PRINT were already sent in the first switch.
                        // These cases only report success after the status read.
                        case clsLCPAPI.LCP_COMMANDS.LCRC_STOP:
                            {
                               UpdateStatus("STOP command sent successfully", false, false, false);
                                return true;
                            }
                        case clsLCPAPI.LCP_COMMANDS.LCRC_END_DELIVERY:
                            {
                               UpdateStatus("END DELIVERY command sent successfully", false, false, false);
                                return true;
                            }
                        case clsLCPAPI.LCP_COMMANDS.LCRC_PRINT:
                            {
                               UpdateStatus("PRINT command sent successfully", false, false, false);
                                return true;
                            }
                    } // End switch (intCommand)
                } // End if (bytError == 0)
            } // End of try block
            catch (Exception ex)
            {
               _log.ErrorException(ex.Message, ex);
            } // End of try:catch block
            finally
            {
               _log.Debug("END: LCPSendCommandCode");
            }
            // Reached after a caught exception.
            return false;
            //
            // End of method LCPSendCommandeCode ()
            //
        } // End of method LCPSendCommandCode ()
        //******************************
        // Method: LCPSetDeviceAddress()
        //******************************
        public bool LCPSetDeviceAddress(byte bytNewNode)
        {
            byte bytError = 0;
            
            try
            {
               _log.Debug("START: LCPSetDeviceAddress");
               UpdateStatus("Setting device address...", true, false, false);
                _log.Info("LCPSetDeviceAddress: About to send node change message");

                lock(this) // Don't allow any other command to get in the way
                {
                    IntPtr unmanagedPointer = IntPtr.Zero;
                    if ((int)_ipAddr.IPversion != (int) clsLCPAPI.LCP_IPVERSION.LCP_Default)
                    {
                        unmanagedPointer = Marshal.AllocHGlobal(Marshal.SizeOf(_ipAddr));
                        Marshal.StructureToPtr(_ipAddr, unmanagedPointer, false);
                    }

                    // The command is addressed to the current node. Node takes the new address
                    // only after the device accepts it, and NodeChange is not raised here.
                    bytError = clsLCPAPI.LCP02IPSetDeviceAddr(_bytNode, unmanagedPointer, bytNewNode, 1);

                    _log.Info("Trying to release native memory loc 13.");
                    if (unmanagedPointer != System.IntPtr.Zero) {
                       Marshal.FreeHGlobal(unmanagedPointer);
                       unmanagedPointer = System.IntPtr.Zero;
                    }
                    _log.Info("Success releasing native memory loc 13.");

                }

                if (bytError != 0)
                {
                   _log.Info("LCPSetDeviceAddress: Set node failed");
                   UpdateStatus("Set node failed, ERROR:" + bytError, false, false, true);
                    return false;
                } // End if (bytError != 0)
                
                UpdateStatus("Node changed successfully", false, false, false);
                _bytNode = bytNewNode;
                return true;
            } // End of try block
            catch (Exception ex)
            {
               _log.ErrorException(ex.Message, ex);
            } // End of try:catch block
            finally {
               _log.Debug("END: LCPSetDeviceAddress");
            }

            return false;
            //
            // End of method LCPSetDeviceAddress ()
            //
        } // End of method LCPSetDeviceAddress ()
      #endregion
      #region Support for getting and refreshing LCR status
      //*********************************
      // Method: RetrieveDeliveryStatus()
      //*********************************
      public bool RetrieveDeliveryStatus()
        {
            bool blnError = false;
            byte bytError = 0;
            byte bytDevice = 0;
            clsLCPAPI.LCRStatus objStatus;
            IntPtr unmanagedData = IntPtr.Zero;

            lock(this) // Don't allow any other thread to get in  the way while we are doing this
            {
               try
               {
                  _log.Debug("START: RetrieveDeliveryStatus");
                  //
                  // Allocate a buffer
                  //
                  unmanagedData = Marshal.AllocHGlobal(LCRComm.LIVE_UPDATE_INTERVAL);

                  IntPtr unmanagedPointer = IntPtr.Zero;
                  if ((int)_ipAddr.IPversion != (int) clsLCPAPI.LCP_IPVERSION.LCP_Default)
                  {
                      unmanagedPointer = Marshal.AllocHGlobal(Marshal.SizeOf(_ipAddr));
                      Marshal.StructureToPtr(_ipAddr, unmanagedPointer, false);
                  }

                  //
                  // Attempt to retrieve the delivery status information
                  //
                  bytError = clsLCPAPI.LCP02IPMustGetDeliveryStatus(_bytNode, unmanagedPointer, unmanagedData, out bytDevice, 0, 0);
                  _log.Info("Trying to release native memory loc 14.");
                  if (unmanagedPointer != System.IntPtr.Zero) {
                     Marshal.FreeHGlobal(unmanagedPointer);
                     unmanagedPointer = System.IntPtr.Zero;
                  }
                  _log.Info("Success releasing native memory loc 14.");

                  // A handled code returns false without raising CommunicationFailed. An unhandled
                  // code raises it after the lock is released.
                  if (bytError != 0)
                  {
                      if (LCPHandleError(bytError, clsLCPAPI.LCR_FIELDS.LCRF_STATUS_REQUEST) == false)
                      {
                         blnError = true;
                      }
                  }
                  else
                  {
                     //
                     // Marshal the union class into the class itself
                     //
                     objStatus = (clsLCPAPI.LCRStatus)Marshal.PtrToStructure(unmanagedData, Type.GetType(@"LCRComm.clsLCPAPI+LCRStatus"));
                     // The status structure is found by name, with "+" marking a nested type.
                     // Renaming or moving clsLCPAPI or LCRStatus makes Type.GetType return null,
                     // the read throws, and the catch turns that into false. The out byte from the
                     // call becomes DeviceStatus, and the other three values come from the
                     // structure.
                     _bytDeviceStatus = bytDevice;
                     _bytPrinterStatus = objStatus.bytPrinterStatus;
                     _intDeliveryStatus = (Int16) objStatus.intDeliveryStatus;
                     _intDeliveryCode = (Int16) objStatus.intDeliveryCode;
                     return true;
                  } // End if (bytError != 0)
               } // End of try block
               catch (Exception ex)
               {
                  _log.ErrorException(ex.Message, ex);
               } // End of try:catch block
               finally {
                  _log.Info("Trying to release native memory loc 15.");
                  if (unmanagedData != System.IntPtr.Zero) {
                     Marshal.FreeHGlobal(unmanagedData);
                     unmanagedData = System.IntPtr.Zero;
                  }
                  _log.Info("Success releasing native memory loc 15.");
                  _log.Debug("END: RetrieveDeliveryStatus");
               }
            } // lock(this)

            if (blnError == true)
            {
               CommunicationFailed();
            } // End if (blnError == true)

            // False after a device error or an exception. The status fields then keep their
            // previous values.
            return false;
            //
            // End of method RetrieveDeliveryStatus ()
            //
        } // End of method RetrieveDeliveryStatus ()
        //*************************
        // Method: RetrieveMachineStatus()
        //*************************
        public bool RetrieveMachineStatus()
        {
            // Same flow as RetrieveDeliveryStatus, but through LCP02IPMustGetStatus. Both fill the
            // same four status fields, so LCPSendCommandCode can use either one.
            bool blnError = false;
            byte bytError=0;
            byte bytDevice = 0;
            clsLCPAPI.LCRStatus objStatus;
            IntPtr unmanagedData = IntPtr.Zero;

            lock(this) // Don't allow any other thread to get in  the way while we are doing this
            {
               try
               {
                  _log.Debug("START: RetrieveMachineStatus");
                  //
                  // Allocate a buffer
                  //
                  unmanagedData = Marshal.AllocHGlobal(LCRComm.LIVE_UPDATE_INTERVAL);

                  IntPtr unmanagedPointer = IntPtr.Zero;
                  if ((int)_ipAddr.IPversion != (int) clsLCPAPI.LCP_IPVERSION.LCP_Default)
                  {
                      unmanagedPointer = Marshal.AllocHGlobal(Marshal.SizeOf(_ipAddr));
                      Marshal.StructureToPtr(_ipAddr, unmanagedPointer, false);
                  }

                  //
                  // Attempt to retrieve the machine status information
                  //
                  bytError = clsLCPAPI.LCP02IPMustGetStatus(_bytNode, unmanagedPointer, unmanagedData, out bytDevice, 0, 0);
                  _log.Info("Trying to release native memory loc 16.");
                  if (unmanagedPointer != System.IntPtr.Zero) {
                     Marshal.FreeHGlobal(unmanagedPointer);
                     unmanagedPointer = System.IntPtr.Zero;
                  }
                  _log.Info("Success releasing native memory loc 16.");

                  if (bytError != 0)
                  {
                      if (LCPHandleError(bytError, clsLCPAPI.LCR_FIELDS.LCRF_STATUS_REQUEST) == false)
                      {
                          blnError = true;
                      }
                  }
                  else
                  {
                     //
                     // Marshal the union class into the class itself
                     //
                     objStatus = (clsLCPAPI.LCRStatus)Marshal.PtrToStructure(unmanagedData, Type.GetType(@"LCRComm.clsLCPAPI+LCRStatus"));
                     // Uses the same name-based type lookup as RetrieveDeliveryStatus, and the
                     // same rename rule applies.
                     _bytDeviceStatus = bytDevice;
                     _bytPrinterStatus = objStatus.bytPrinterStatus;
                     _intDeliveryStatus = (Int16) objStatus.intDeliveryStatus;
                     _intDeliveryCode = (Int16) objStatus.intDeliveryCode;
                       return true;
                  } // End if (bytError != 0)
               } // End of try block
               catch (Exception ex)
               {
                  _log.ErrorException(ex.Message, ex);
               } // End of try:catch block
               finally {
                  _log.Info("Trying to release native memory loc 18.");
                  if (unmanagedData != System.IntPtr.Zero) {
                     Marshal.FreeHGlobal(unmanagedData);
                     unmanagedData = System.IntPtr.Zero;
                  }
                  _log.Info("Success releasing native memory loc 18.");
                  _log.Debug("END: RetrieveMachineStatus");
               }
            } // lock(this)

            if (blnError == true)
            {
               CommunicationFailed();
            } // End if (blnError == true)

            return false;
            //
            // End of method RetrieveMachineStatus ()
            //
        } // End of method RetrieveMachineStatus ()
        //**************************
        // Method: RetrieveSecurityLevel()
        //**************************
        public bool RetrieveSecurityLevel()
        {
            bool blnError = false;
            byte bytError = 0;
            byte bytDevice = 0;

            lock(this) // Don't allow any other thread to get in the way while we are doing this
            {
               try
               {
                  _log.Debug("START: RetrieveSecurityLevel");

                  IntPtr unmanagedPointer = IntPtr.Zero;
                  if ((int) _ipAddr.IPversion != (int) clsLCPAPI.LCP_IPVERSION.LCP_Default)
                  {
                      unmanagedPointer = Marshal.AllocHGlobal(Marshal.SizeOf(_ipAddr));
                      Marshal.StructureToPtr(_ipAddr, unmanagedPointer, false);
                  }

                  //
                  // Attempt to retrieve the field information
                  //
                  bytError = clsLCPAPI.LCP02IPMustGetSecurityLevel(_bytNode, unmanagedPointer, out bytDevice, 0, 0);

                  _log.Info("Trying to release native memory loc 19.");
                  if (unmanagedPointer != System.IntPtr.Zero) {
                     Marshal.FreeHGlobal(unmanagedPointer);
                     unmanagedPointer = System.IntPtr.Zero;
                  }
                  _log.Info("Success releasing native memory loc 19.");

                  _log.Debug("RetrieveSecurityLevel: Security level = " + String.Format("0x{0:x2}", bytDevice));

                  if (bytError != 0)
                  {
                     if (LCPHandleError(bytError, clsLCPAPI.LCR_FIELDS.LCRF_SECURITY_REQUEST) == false)
                     {
                         blnError = true;
                     }

                  }
                  else
                  {
                     //
                     // Update the current security level (NOTE: LIVE_UPDATE_INTERVAL is the value that indicates
                     // current) update value for this module
                     //
                     if (bytDevice > LCRComm.LIVE_UPDATE_INTERVAL)
                     {
                         // Levels above 100 are stored as -1, so 101 becomes -1 while 100 stays
                         // 100. With -1, every field level counts as above the session level in
                         // WriteDataToLCR.
                         _intCurrentSecurity = -1;
                     }
                     else
                     {
                         _intCurrentSecurity = (Int16)bytDevice;
                     }
                       return true;
                  } // End if (bytError != 0)
               } // End of try block
               catch (Exception ex)
               {
                  _log.ErrorException(ex.Message, ex);
               } // End of try:catch block
               finally {
                  _log.Debug("END: RetrieveSecurityLevel");
               }
            } // lock(this)

            if (blnError == true) {
               CommunicationFailed();
            } //End if (blnError == true) 

            return false;
            //
            // End of method RetrieveSecurityLevel ()
            //
        } // End of method RetrieveSecurityLevel ()
        #endregion
        #region Support for Activate Pump and Print
        //********************************
        // Method: LCPActivatePumpAndPrint()
        //********************************
        public bool LCPActivatePumpAndPrint()
        {
            byte bytError = 0;
            
            try
            {
               _log.Debug("START: LCPActivatePumpAndPrint");
               UpdateStatus("Activating Pump and Print...", true, false, false);
                
                lock(this) // Don't allow any other command to get in the way
                {
                    IntPtr unmanagedPointer = IntPtr.Zero;
                    if ((int)_ipAddr.IPversion != (int) clsLCPAPI.LCP_IPVERSION.LCP_Default)
                    {
                        unmanagedPointer = Marshal.AllocHGlobal(Marshal.SizeOf(_ipAddr));
                        Marshal.StructureToPtr(_ipAddr, unmanagedPointer, false);
                    }

                    // A single command call under the lock. Unlike LCPSendCommandCode, no status
                    // read follows.
                    bytError = clsLCPAPI.LCP02IPActivatePumpAndPrint(_bytNode, unmanagedPointer, 1);

                    _log.Info("Trying to release native memory loc 20.");
                    if (unmanagedPointer != System.IntPtr.Zero) {
                       Marshal.FreeHGlobal(unmanagedPointer);
                       unmanagedPointer = System.IntPtr.Zero;
                    }
                    _log.Info("Success releasing native memory loc 20.");
                }

                if (bytError != 0)
                {
                   UpdateStatus("Activiate pump and print failed, ERROR:" + bytError, false, false, true);
                    return false;
                } // End if (bytError != 0)
                
               UpdateStatus("Activiate pump and print successful", false, false, false);
                return true;

            } // End of try block
            catch (Exception ex)
            {
               _log.ErrorException(ex.Message, ex);
            } // End of try:catch block
            finally
            {
               _log.Debug("END: LCPActivatePumpAndPrint");
            }

            return false;
            //
            // End of method LCPActivatePumpAndPrint ()
            //
        } // End of method LCPActivatePumpAndPrint ()
        #endregion

        #region Support for Getting Presets and Compensation details - This reads data directly from the LCR
        //*********************************************
        // Method: LCPCalibrationCompensationIsNone()
        //*********************************************
        public bool LCPCalibrationCompensationIsNone()
        {
            string strValue = "";

            try
            {
               _log.Debug("START: LCPCalibrationCompensationIsNone");
               strValue = LCPGetField(clsLCPAPI.LCR_FIELDS.LCRF_CompensationType_WM);
                // True only when the first character's code is 0. An empty reply makes the index
                // throw, which is logged and gives false. An "ERROR: n" reply also gives false,
                // because its first character is not 0.
                if ((Convert.ToByte(strValue.ToCharArray()[0])) == 0)
                {
                    return true;
                } // End if (Convert.ToByte(strValue.ToCharArray()[0]) == 0)
            } // End of try block
            catch (Exception ex)
            {
               _log.ErrorException(ex.Message, ex);
            } // End of try:catch block
            finally
            {
               _log.Debug("END: LCPCalibrationCompensationIsNone");
            }
            return false;
            //
            // End of method LCPCalibrationCompensationIsNone ()
            //
        } // End of method LCPCalibrationCompensationIsNone ()
        //*********************************
        // Method: LCPPricePresetIsAllowed()
        //*********************************
        public bool LCPPricePresetIsAllowed()
        {
            bool blnValue = false;
            string strValue = "";
            
            try
            {
               _log.Debug("START: LCPPricePresetIsAllowed");
               strValue = LCPGetField(clsLCPAPI.LCR_FIELDS.LCRF_PresetsAllowed_DL);
                // Any nonzero first byte allows a price preset. An empty reply throws and gives
                // false.
                if ((Convert.ToByte(strValue.ToCharArray()[0])) != 0)
                {
                    blnValue = true;
                }
            } // End of try block
            catch (Exception ex)
            {
               _log.ErrorException(ex.Message, ex);
            } // End of try:catch block
            finally
            {
               _log.Debug("END: LCPPricePresetIsAllowed");
            }

            return blnValue;
            //
            // End of method LCPPricePresetIsAllowed ()
            //
        } // End of method LCPPricePresetIsAllowed ()
        //*********************************
        // Method: LCPNetPresetIsAllowed()
        //*********************************
        public bool LCPNetPresetIsAllowed()
        {
            bool blnValue = false;
            string strValue = "";

            try {
               _log.Debug("START: LCPNetPresetIsAllowed");
                // Returns true without contacting the device when not connected.
                if (IsConnected == false)
                {
                    return true;
                } // End if (Connected == false)

                //
                // Are we even using compensation, if so we don't even need to bother
                //
                if (LCPCalibrationCompensationIsNone() == true)
                {
                    // With no compensation, net presets are ruled out whatever the presets field
                    // says.
                    blnValue = false;
                }
                else
                {
                    strValue = LCPGetField(clsLCPAPI.LCR_FIELDS.LCRF_PresetsAllowed_DL);
                    // Cast straight from the first byte. NET and BOTH allow a net preset, and
                    // values outside 0 to 3 match no case and leave the result false.
                    switch ((PRESETS_ALLOWED)(Convert.ToByte(strValue.ToCharArray()[0])))
                    {
                        case PRESETS_ALLOWED.PA_NONE:
                        {
                            blnValue = false;
                            break;
                        }
                        case PRESETS_ALLOWED.PA_GROSS:
                        {
                            blnValue = false;
                            break;
                        }
                        case PRESETS_ALLOWED.PA_NET:
                        {
                            blnValue = true;
                            break;
                        }
                        case PRESETS_ALLOWED.PA_BOTH:
                        {
                            blnValue = true;
                            break;
                        }
                    } // End switch ((PRESETS_ALLOWED)(Convert.ToByte(strValue.ToCharArray()[0])))
                } // End if (LCPCalibrationCompensationIsNone() == true )
            } // End of try block
            catch (Exception ex)
            {
               _log.ErrorException(ex.Message, ex);
            } // End of try:catch block
            finally {
               _log.Debug("END: LCPNetPresetIsAllowed");
            }
            return blnValue;
            //
            // End of method LCPNetPresetIsAllowed ()
            //
        } // End of method LCPNetPresetIsAllowed ()
        //*********************************
        // Method: LCPGrossPresetIsAllowed()
        //*********************************
        public bool LCPGrossPresetIsAllowed()
        {
            bool blnValue = false;
            string strValue = "";

            try {
               _log.Debug("START: LCPGrossPresetIsAllowed");

                // Returns true when not connected. Unlike the net check, compensation is not
                // consulted.
                if (IsConnected == false)
                {
                    return true;
                } // End if (Connected == false)

                strValue = LCPGetField(clsLCPAPI.LCR_FIELDS.LCRF_PresetsAllowed_DL);
                // GROSS and BOTH allow a gross preset. Any other value, including those outside 0
                // to 3, gives false.
                switch ((PRESETS_ALLOWED)(Convert.ToByte(strValue.ToCharArray()[0])))
                {
                    case PRESETS_ALLOWED.PA_NONE:
                    {
                        blnValue = false;
                        break;
                    }
                    case PRESETS_ALLOWED.PA_GROSS:
                    {
                        blnValue = true;
                        break;
                    }
                    case PRESETS_ALLOWED.PA_NET:
                    {
                        blnValue = false;
                        break;
                    }
                    case PRESETS_ALLOWED.PA_BOTH:
                    {
                        blnValue = true;
                        break;
                    }
                } // End switch (LCPGetField(LCPPresetsAllowed)[0])
            } // End of try block
            catch (Exception ex)
            {
               _log.ErrorException(ex.Message, ex);
            } // End of try:catch block
            finally {
               _log.Debug("END: LCPGrossPresetIsAllowed");
            }
            return blnValue;
            //
            // End of method LCPGrossPresetIsAllowed ()
            //
        } // End of method LCPGrossPresetIsAllowed ()

        #endregion
        #region Support for Live LCR refreshing - threading and routines - CALLED FROM MANY SOURCES
        //**********************************
        //  Method - LCRRefreshThreadStart()
        //**********************************
        public void LCRRefreshThreadStart()
        {
            try {
               _log.Debug("START: LCRRefreshThreadStart");
                // The old reference is dropped, not stopped. An earlier loop keeps running until
                // it sees IsConnected false.
                if (_thdLCRRefresh != null)
                {
                    _thdLCRRefresh = null;
                } // End if (_thdLCRRefresh != null)

                // The state is set before the thread starts, so the first pass reads delivery
                // status.
                _intLCRRefreshState = LCR_REFRESH_STATE.RS_DELIVERY_STATUS;
                _thdLCRRefresh = new Thread(LCRRefresh);
                // A background thread does not keep the process alive when the application exits.
                _thdLCRRefresh.IsBackground = true;
                _thdLCRRefresh.Start();
            }
            catch (Exception ex)
            {
               _log.ErrorException(ex.Message, ex);
            } // End of try:catch block
            finally {
               _log.Debug("END: LCRRefreshThreadStart");
            }
            //
            // End of method LCRRefreshThreadStart ()
            //
        } // End of method LCRRefreshThreadStart ()
        //***************************
        //  Method - LCRRefresh()
        //***************************
        public void LCRRefresh(object objState)
        {
            int intField = 0;
            string strFieldData = "";
            try
            {
               _log.Debug("START: LCRRefresh");
                // Each step takes the device lock only inside the call it makes, so UI-thread
                // calls can run between steps. The loop ends when IsConnected turns false.
                while (IsConnected)
                {
                    switch (_intLCRRefreshState)
                    {
                        case LCR_REFRESH_STATE.RS_DELIVERY_STATUS:
                        {
                            if (IsConnected)
                            {
                                // Events here run on this background thread. An event with no
                                // subscriber makes Invoke throw, which ends the loop through the
                                // outer catch.
                                if (RetrieveDeliveryStatus() == true)
                                {
                                    RefreshStatusUpdate.Invoke();
                                }
                                else if (IsConnected)
                                {
                                    // A failed read raises CommunicationFailed only while still
                                    // connected, so a read cut short by a disconnect stays quiet.
                                    CommunicationFailed.Invoke();
                                } // End if (RetrieveDeliveryStatus() == true)
                                _intLCRRefreshState = LCR_REFRESH_STATE.RS_SECURITY_LEVEL;
                            } // End if (IsConnected)
                            break;
                        }
                        case LCR_REFRESH_STATE.RS_SECURITY_LEVEL:
                        {
                            if (IsConnected)
                            {
                               if (RetrieveSecurityLevel() == true)
                               {
                                    RefreshSecurity.Invoke();
                               }
                                else if (IsConnected)
                                {
                                    CommunicationFailed.Invoke();
                               } // End if (RetrieveSecurityLevel() == true)
                               
                                // RefreshEnabled decides whether the screen-field step is visited
                                // on this cycle.
                                if (RefreshEnabled == true)
                                {
                                    _intLCRRefreshState = LCR_REFRESH_STATE.RS_SCREEN_FIELDS;
                                }
                                else
                                {
                                    _intLCRRefreshState = LCR_REFRESH_STATE.RS_DELIVERY_STATUS;
                                } // End if (RefreshEnabled == true )
                            } // End if (IsConnected)
                            break;
                        }
                        case LCR_REFRESH_STATE.RS_SCREEN_FIELDS:
                        {
                            if (IsConnected)
                            {
                                // The next state is set first, so the following pass returns to
                                // delivery status even when the field loop stops early.
                                _intLCRRefreshState = LCR_REFRESH_STATE.RS_DELIVERY_STATUS;
                                if (_intRefreshSet != null)
                                {
                                    if (_intRefreshSet.Length > 0)
                                    {
                                       try {
                                           // Each field is read with its own LCPGetField call, so
                                           // the lock is released between fields and a long list
                                           // does not hold up the UI thread for the whole pass.
                                           for (intField = 0; intField < _intRefreshSet.Length; intField++)
                                           {
                                               // An entry of -1 ends the pass early, so a
                                               // fixed-size array padded with -1 refreshes only the
                                               // fields before the padding.
                                               if ((IsConnected == false) ||
                                                    (((clsLCPAPI.LCR_FIELDS)(_intRefreshSet[intField])) ==
                                                     ((clsLCPAPI.LCR_FIELDS)(-1))))
                                               {
                                                  break; // There is nothing to refresh on this screen
                                               } // End if ((Connected == false) || (


                                               strFieldData = LCPGetField(_intRefreshSet[intField]);
                                               // The reply is passed on as it is, including "ERROR:
                                               // n" and "NOT_USED" strings.
                                               RefreshFieldUpdate.Invoke(_intRefreshSet[intField], strFieldData);
                                           } // End for (intField = 0; intField < _intRefreshSet.Length; intField++)
                                       }
                                       catch (Exception ex) {
                                          if (ex.Message.StartsWith("Object reference")) { // Interface redesigns can fix this one
                                             // This break leaves the switch, not the while loop.
                                             // The loop then sleeps and carries on with delivery
                                             // status.
                                             break;
                                          }
                                          // Any other exception is rethrown to the outer catch,
                                          // which logs it and ends the thread without resetting
                                          // the state.
                                          throw ex;
                                       }
                                    } // End if (_intRefreshSet.Length > 0)
                                } // End if (_intRefreshSet != null)
                            } // End if (IsConnected)
                            break;
                        } // End case LCR_REFRESH_STATE.RS_SCREEN_FIELDS:
                        case LCR_REFRESH_STATE.RS_NONE:
                        {
                            break;
                        } // End case LCR_REFRESH_STATE.RS_NONE:
                    } // End switch (_intLCRRefreshState)

                    //
                    // Let's pause for a bit before getting more data
                    //
                    Thread.Sleep(LCRComm.LIVE_UPDATE_INTERVAL);
                } // End while (IsConnected)
                // Reached only when the loop ends because IsConnected turned false.
                _intLCRRefreshState = LCR_REFRESH_STATE.RS_NONE;
            } // End of try block
            catch (Exception ex)
            {
               _log.ErrorException(ex.Message, ex);
            } // End of try:catch block
            finally {
               _log.Debug("END: LCRRefresh");
            }
            //
            // End of mnethod LCRRefresh ()
            //
        } // End of method LCRRefresh ()
        #endregion
        #region Conversion supprt to and from LCR fields and stored formatted data
        //*************************
        // Method: LCPHandleError()
        //*************************
        public bool LCPHandleError(byte bytError, clsLCPAPI.LCR_FIELDS intFieldID)
        {
            bool blnComms = false;
            
            try
            {
               _log.Debug("START: LCPHandleError");

               // Logged at error level for every code, handled or not.
               _log.Error("LCPGetField: Communication Error, return code = " + Convert.ToString(bytError) + ", fieldID = "
                     + intFieldID);

                // Returns true for the listed codes; callers then report "ERROR: n" without
                // raising CommunicationFailed. A code not listed, such as 37 or 66, returns false
                // and does lead to CommunicationFailed.
                switch (bytError)
                {
                    //
                    // Errors that are handled here
                    //
                    case 32: case 33: case 34: case 35: case 36:
                    case 38: case 39: case 40: case 41: case 42: case 43:
                    case 48: case 49: case 50: case 51: case 52: case 53:
                    case 64: case 65:
                    case 67: case 68: case 69:
                    case 80: case 81: case 82: case 83:
                    case 85: case 86: case 87:
                    case 89: case 90: case 91: case 92: case 93: case 94: case 95: case 96: case 97: case 98:
                    case 112: case 113: case 114: case 115: case 116: case 117: case 118: case 119:
                    case 120: case 121: case 122: case 123: case 124: case 125: case 126: case 127:
                    case 200: case 201: case 204: case 208: case 209:
                    case 211: case 212: case 213: case 214: case 216: case 218:
                    case 229: case 230: case 231: case 232: case 233: case 234: case 235: case 236:
                    case 237: case 238: case 239: case 240: case 241: case 242: case 243: case 244:
                    case 245: case 246: case 247: case 248: case 249: case 250: case 251: case 252:
                    case 253: case 254: case 255:
                        {
                            blnComms = true;
                            break;
                        }
                    case 210:
						{
                            //
                            // If the file is being activated, the current LCR password may not be the factory password.  In this 
                            // case, normal error handling would show a protection error so we pass back the value masking the 
                            // error so that the user can get into the file and go to the factory password page.  NOTE: Other
                            // errors on other pages will be handled accordingly
                            //
							if ((intFieldID == clsLCPAPI.LCR_FIELDS.LCRF_LCRReset_FL) || // Factory reset
                                (intFieldID == clsLCPAPI.LCR_FIELDS.LCRF_FactoryKey_AE) || // Activation key value
                                (intFieldID == clsLCPAPI.LCR_FIELDS.LCRF_Security_UL)) // INTER calibration value
                            {
                                blnComms = true;
                            }
                            else
                            {
                                blnComms = false;
                            } // End if ((intFieldID == LCPLCRReset) || (intFieldID == LCPFactoryKey) || 
                            // (intFieldID == LCPSecurity))
							break;
						} // End case 210
				} // End switch (bytError)

               return blnComms;
            } // End of try block
            catch (Exception ex)
            {
               _log.ErrorException(ex.Message, ex);
            } // End of try:catch block
            finally {
               _log.Debug("END: LCPHandleError");
            }
            // Reached only after an exception, which counts as unhandled.
            return false;
            //
            // End of method LCPHandleError ()
            //
        } // End of method LCPHandleError ()
        //******************************
        // Method: LCRDataToFormattedString()
        //******************************
        public string LCRDataToFormattedString(clsLCPAPI.LCR_FIELDS intField, IntPtr iprData)
        {
            string strReturn="";
            try {
               _log.Debug("START: LCRDataToFormattedString");
               // Formatting follows the field's type code loaded by ProcessFieldInformation.
               // Before that load every type is 0, so every field would be read as zero-terminated
               // text.
               switch (FieldType[(int)intField])
                {
                    //
                    // ASCIIZ
                    //
                    case 0: 
                    {
                        // Zero-terminated text is cut at the first NUL, so "ABC\0\0" becomes
                        // "ABC".
                        strReturn = PtrToStringCodePage(iprData, (int)(_bytFieldLength[(int)intField]));
                        if (strReturn.Contains("\0"))
                        {
                            strReturn = strReturn.Substring(0, strReturn.IndexOf('\0'));
                        } // End if (strReturn.Contains("\0"))
                        break;
                    } // End case 0

                    //
                    // ASCII
                    //
                    case 1: 
                    {
                        // Read as a two-byte signed integer, low byte first, except
                        // POSProductNumber, which keeps its raw characters.
                        strReturn = PtrToStringCodePage(iprData, (int)(_bytFieldLength[(int)intField]));
                        if (intField != clsLCPAPI.LCR_FIELDS.LCRF_POSProductNumber)
                        {
                            strReturn = ByteToInt16String(strReturn);
                        } // End if (LCPField != LCPProductNumber)
                        break;
                    } // End case 1

                    //
                    // ASCII Date and time formats
                    //
                    case 2:
                    case 3:
                    {
                        // Date and time types always take nine characters, whatever the field's
                        // length entry says.
                        strReturn = PtrToStringCodePage(iprData, 9);
                        break;
                    } // End case 2, 3

                    //
                    // 32-bit numeric
                    //
                    case 4:
                    {
                        // Read as a signed 32-bit integer, low byte first.
                        strReturn = PtrToStringCodePage(iprData, (int)(_bytFieldLength[(int)intField]));
                        strReturn = ByteToInt32String(strReturn);
                        break;
                    } // End of 32-bit numerics

                    //
                    // AMD formats
                    //
                    case 5: 
                    {
                        // Volume: the raw 32-bit count is scaled by VolumeToASCIIZ; for example
                        // 12345 with a decimals setting of 0 becomes "123.45". VolumeToASCIIZ
                        // reads the decimals field again, a nested LCPGetField that the reentrant
                        // lock allows on this thread.
                        strReturn = PtrToStringCodePage(iprData, (int)(_bytFieldLength[(int)intField]));
                        strReturn = VolumeToASCIIZ(ByteToInt32String(strReturn), true);
                        break;
                    } // End case 5

                    //
                    // Coefficients
                    //
                    case 6: 
                    {
                        strReturn = PtrToStringCodePage(iprData, (int)(_bytFieldLength[(int)intField]));
                        // Read as an IEEE single from four bytes and shown in general format; for
                        // example the bytes of 0.5f become "0.5".
                        strReturn = string.Format("{0:g}", Convert.ToDouble(ByteToFloatString(strReturn)));
                        break;
                    } // End of case 6

                    //
                    // 32 bit floating point  numerics
                    //
                    default:
                        {
                            // The thresholds are tested from FIXED_POINT_2 down. The number of
                            // decimal digits shown is the type code minus the matched threshold,
                            // so a code two above it is formatted with f2.
                            if (_bytFieldType[(int)intField] >= ((byte)clsLCPAPI.LCR_DATA_TYPES.FIXED_POINT_2))
                            {
                                strReturn = PtrToStringCodePage(iprData, 4);
                                strReturn = string.Format("{0:f" + (_bytFieldType[(int)intField] - (byte)clsLCPAPI.LCR_DATA_TYPES.FIXED_POINT_2).ToString() + "}", Convert.ToDouble(ByteToFloatString(strReturn)));
                                break;
                            }
                            if (_bytFieldType[(int)intField] >= ((byte)clsLCPAPI.LCR_DATA_TYPES.FIXED_POINT_0))
                            {
                                strReturn = PtrToStringCodePage(iprData, 4);
                                strReturn = string.Format("{0:f" + (_bytFieldType[(int)intField] - (byte)clsLCPAPI.LCR_DATA_TYPES.FIXED_POINT_0).ToString() + "}", Convert.ToDouble(ByteToFloatString(strReturn)));
                                break;
                            }
                            if (_bytFieldType[(int)intField] >= ((byte)clsLCPAPI.LCR_DATA_TYPES.TEXT))
                            {
                                // POSTaxType reads a two-byte number; other types from 10 up read
                                // one.
                                if (intField == clsLCPAPI.LCR_FIELDS.LCRF_POSTaxType)
                                {
                                    strReturn = ByteToInt16String(PtrToStringCodePage(iprData, 2));
                                }
                                else
                                {
                                    strReturn = PtrToStringCodePage(iprData, 1);
                                }
                                break;
                            }
                            // A type code that passes none of the three threshold tests returns an
                            // empty string.
                            break;
                        }
                }
                
                return strReturn;
            }
            catch (Exception ex)
            {
               _log.ErrorException(ex.Message, ex);
            } // End of try:catch block
            finally {
               _log.Debug("END: LCRDataToFormattedString");
            }

            return "";
            //
            // End of method LCRDataToFormattedString ()
            //
        } // End of method LCRDataToFormattedString ()
        //*************************
        // Method: StringToLCRData()
        //*************************
        public IntPtr StringToLCRData(clsLCPAPI.LCR_FIELDS intField, string strValue)
        {
            // Kept so that a failed conversion, which produces an empty string, can be told apart
            // from an empty input.
            string strOriginal = strValue;
            double dblConverted = 0;
            int intValue = 0;

            try
            {
               _log.Debug("START: StringToLCRData");
               switch (FieldType[(int)intField])
                {
                    //
                    // Ascii
                    //
                    case 0:
                        {
                            // Text is sent with a terminating NUL, so "AB" becomes three bytes.
                            strValue = strValue + '\0';
                            break;
                        }

                    //
                    // 16 bit numerics
                    //
                    case 1:
                        {
                            // Empty input is sent as zero for every numeric type.
                            if (strValue == "")
                            {
                                strValue = "0";
                            } // End if (strValue == "")

                            // Two bytes, low byte first: "258" becomes the bytes 2 and 1.
                            strValue = Int16ToByteString(strValue);
                            break;
                        }

                    //
                    // 32 bit numerics
                    //
                    case 4:
                        {
                            if (strValue == "")
                            {
                                strValue = "0";
                            } // End if (strValue == "")

                            // Four bytes, low byte first.
                            strValue = Int32ToByteString(strValue);
                            break;
                        }

                    //
                    // Volumes
                    //
                    case 5:
                        {
                            if (strValue == "")
                            {
                                strValue = "0";
                            } // End if (strValue == "")

                            dblConverted = 0;
                            // Scaled by 10 to the power of (2 minus decimals): with decimals 0,
                            // "123.45" becomes 12345, and with decimals 2 the value is sent
                            // unscaled. The int cast truncates toward zero, so "1.239" with
                            // decimals 1 becomes 12.
                            dblConverted = Convert.ToDouble(strValue) * Math.Pow(10, (2 - _intDecimalPlaces));
                            Int32 intHolder = (int)dblConverted;
                            strValue = Int32ToByteString(intHolder.ToString());
                            break;
                        } // End case 5

                    //
                    // Coefficients
                    //
                    case 6:
                        {
                            if (strValue == "")
                            {
                                strValue = "0";
                            } // End if (strValue == "")

                            // Parsed as a single-precision float and sent as its four IEEE bytes.
                            strValue = FloatToByteString(strValue);
                            break;
                        }

                    //
                    // Date and time
                    //
                    case 2:
                        {
                            // Dates and times are passed through unchanged and written as their
                            // characters.
                            break;
                        }
                    case 3:
                        {
                            break;
                        }
                    default:
                        {
                            // Fixed-point fields are sent as four float bytes, whatever their
                            // digit count.
                            if (FieldType[(int)intField] >= ((byte)clsLCPAPI.LCR_DATA_TYPES.FIXED_POINT_0))
                            {
                                if (strValue == "")
                                {
                                    strValue = "0";
                                } // End if (strValue == "")

                                strValue = FloatToByteString(strValue);
                            }
                            else if (FieldType[(int)intField] >= ((byte)clsLCPAPI.LCR_DATA_TYPES.TEXT))
                            {
                                // Empty and "-1" values skip conversion and are written as their
                                // own characters.
                                if ((strValue != "-1") && (strValue != ""))
                                {
                                    if (intField == clsLCPAPI.LCR_FIELDS.LCRF_POSTaxCategory)
                                    {
                                        // Tax category letters are mapped by subtracting 65 from
                                        // the first character's code, so "C" (67) is sent as the
                                        // byte 2.
                                        strValue = Convert.ToChar(strValue.ToCharArray()[0] - 65).ToString();
                                    }
                                    else if (intField == clsLCPAPI.LCR_FIELDS.LCRF_POSTaxType)
                                    {
                                        strValue = Int16ToByteString(strValue);
                                    }
                                    else
                                    {
                                        // Other text-type fields take a number and send it as one
                                        // byte; "3" is sent as 3. A number above 255 fails in
                                        // Convert.ToByte below, and the method returns a null
                                        // pointer.
                                        intValue = Convert.ToInt32(strValue);
                                        strValue = Convert.ToChar(intValue).ToString();
                                    }
                                } // End if ((strValue != "-1") && (strValue != "")
                            }
                            break;
                        }
                } // End switch (FieldType[(int)intField])

                //
                // Now convert the string data into unmanaged pointer data.
                //
                if ((strValue == "") && (strOriginal != ""))
                {
                    // A converter that failed returns "". A non-empty input that turns into
                    // nothing is reported to LCPSetField as a null pointer.
                    return IntPtr.Zero;
                }
                // One byte per character. A character above 255 makes Convert.ToByte throw, and
                // the method then returns a null pointer.
                IntPtr unmanagedData = Marshal.AllocHGlobal(strValue.Length);
                int intindex = 0;
                for (intindex = 0; intindex < strValue.Length; intindex++)
                {
                    Marshal.WriteByte((IntPtr)(unmanagedData.ToInt64() + intindex),
                        (Convert.ToByte(strValue.ToCharArray()[intindex])));
                } // For (intIndex = 0; intIndex < strValue.Length; intIndex++)

                // The caller owns the returned buffer and must release it with
                // Marshal.FreeHGlobal; LCPSetField does this in its finally block. On any
                // exception or failed conversion, IntPtr.Zero is returned instead.
                return unmanagedData;
            }
            catch (Exception ex)
            {
               _log.ErrorException(ex.Message, ex);
            } // End of try:catch block
            finally {
               _log.Debug("END: StringToLCRData");
            }

            return IntPtr.Zero;
            //
            // End of method StringToLCRData ()
            //
        } // End of method StringToLCRData ()
        //*************************
        // Method: VolumeToASCIIZ()
        //*************************
        public string VolumeToASCIIZ(string strValue, bool blnFromLCR)
        {
            string strDecimals = "";

            try
            {
               _log.Debug("START: VolumeToASCIIZ");
                // Empty input returns an empty string without reading the device.
                if (strValue != "")
                {
                   if (IsConnected)
                   {
                       // Each call rereads the decimals field while connected and stores it in
                       // _intDecimalPlaces, which StringToLCRData also uses for the reverse
                       // scaling.
                       strDecimals = LCPGetField(clsLCPAPI.LCR_FIELDS.LCRF_Decimals_WM);
                   } // End of if (IsConnected)

                   if ( strDecimals != "" )
                   {
                       int.TryParse((Convert.ToByte(strDecimals.ToCharArray()[0])).ToString(), out _intDecimalPlaces);
                   } // End of if ( strDecimals != "" )

                    //
                    // Now do conversion
                    //
                    if (_intDecimalPlaces == 2)
                    {
                        // Decimals 2: shown as a whole number, so "12345" stays "12345"; any
                        // fraction is rounded by the "0" format.
                        return ((Convert.ToDouble(strValue)).ToString("0"));
                    } // End if (_intDecimalPlaces == 2)

                    if (_intDecimalPlaces == 1)
                    {
                       // Decimals 1: a value from the device is divided by 10, so 12345 gives
                       // "1234.5". A value from the screen is only reformatted.
                       if (blnFromLCR)
                       {
                          return ((Convert.ToDouble(strValue) / 10).ToString("0.0"));
                       } // End of if (blnFromLCR)

                       return ((Convert.ToDouble(strValue)).ToString("0.0"));
                    } // End of if (_intDecimalPlaces == 1) 

                    if (_intDecimalPlaces == 0)
                    {
                       // Decimals 0: a value from the device is divided by 100, so 12345 gives
                       // "123.45".
                       if (blnFromLCR)
                       {
                           return ((Convert.ToDouble(strValue) / 100).ToString("0.00"));
                       } // End if (blnFromLCR)

                        return ((Convert.ToDouble(strValue)).ToString("0.00"));
                    }
                } // End if (strValue != "")
            } // End of try block
            catch (Exception ex)
            {
               _log.ErrorException(ex.Message, ex);
            } // End of try:catch block
            finally {
               _log.Debug("END: VolumeToASCIIZ");
            }
            // Any other decimals value, an empty input, or an exception returns an empty string.
            return "";
            //
            // End of method VolumeToASCIIZ ()
            //
        } // End of method VolumeToASCIIZ ()
        #endregion
        #region Support for Processing LCR field information
        //*************************
        // Method: ProcessVersion()
        //*************************
        public bool ProcessVersion()
        {
            bool blnReturn = false;
            Int32 intVersionNumber = 0;
            double dblSubVersion = 0;
            String strHolder;
            String strSubVersion;

            try
            {
               _log.Debug("START: ProcessVersion");
                //
                // Initialize the version information
                //
                _blnHideMonitorFlowRate = false;
                _blnHideLCR600Fields = false;
                _blnHidePricing = false;

                // Parsing uses fixed positions. Characters 2 to 4 give the model number, character
                // 5 is checked for 'V', and everything from index 6 on supplies the sub-version. A
                // string shorter than six characters throws, and the method returns false.
                _strVersion = LCPGetField(clsLCPAPI.LCR_FIELDS.LCRF_Software_NE);
                if (_strVersion != "")
                {
                   _strDisplayVersion = _strVersion;
                    // A non-numeric model leaves intVersionNumber at 0. No range below matches 0,
                    // so LCR600 fields stay hidden and four products are used.
                    int.TryParse(_strVersion.Substring(2, 3), out intVersionNumber).ToString();
                    _strProduct = intVersionNumber.ToString();

                   //
                   // Parse the _strVersion
                   //
                   strHolder = _strVersion.Substring(6);
                    // Every non-digit is removed before parsing, so the sub-version value is all
                    // its digits run together as one number.
                    strSubVersion = System.Text.RegularExpressions.Regex.Replace(strHolder, @"[^\d]+", "");
                    Double.TryParse(strSubVersion, out dblSubVersion).ToString();
                    _strVersion = dblSubVersion.ToString();

                    // A fifth character other than 'V' adds a B suffix and sets blnReturn.
                    // blnReturn only blocks the pricing rules for models 210 to 219; it is not the
                    // method's result.
                    if ( _strDisplayVersion.Substring(5, 1).ToUpper() != "V" )
                    {
                        blnReturn = true;
                        _strVersion += "B";
                    }

                    // LCR600 fields start hidden. Only three rules below show them: model 214 with
                    // a sub-version value of 4.03 or more and no B, model 264, or any model from
                    // 600 up with a sub-version value of 2.0 or more.
                    _blnHideLCR600Fields = true;
                    // Models 200 to 219 always hide the flow-rate monitor.
                    if ( (intVersionNumber >= 200) && intVersionNumber <= 219 )
                    {
                        _blnHideMonitorFlowRate = true;

                        if ( intVersionNumber >= 210 && blnReturn == false )
                        {
                            if ( intVersionNumber == 214 )  
                            {
                                if ( dblSubVersion >= 4.02 )
                                {
                                    _blnHidePricing = true;
                                }
                                if ( dblSubVersion >= 4.03 )
                                {
                                    _blnHideLCR600Fields = false;
                                }
                            }
                            else if ( intVersionNumber == 215 )  
                            {
                                if ( dblSubVersion >= 4.02 )
                                {
                                    _blnHidePricing = true;
                                }
                            }
                            else if ( intVersionNumber == 216 )  
                            {
                                _blnHidePricing = true;
                            }
                        } // End if ( intVersionNumber >= 210 && blnReturn == false )
                    } // End if ( (intVersionNumber >= 200) && intVersionNumber <= 219 )

                    if ( (intVersionNumber >= 260) && 
                          intVersionNumber <= 269 )
                    {
                        if ( intVersionNumber == 264 )
                        {
                            _blnHideLCR600Fields = false;
                        }
                    } // End if ( (intVersionNumber >= 260) && intVersionNumber <= 269 )

                    if ( (intVersionNumber >= 600) )
                    {
                        if (dblSubVersion >= 2.0)
                        {
                            _blnHideLCR600Fields = false;
                        }
                    } // End if ( (intVersionNumber >= 600) )

                    // Only model 600 gets 16 products, and ProcessPOS may still reduce that to 4.
                    if ( intVersionNumber == 600 )
                    {
                        _intProductCount = LCRComm.LCR6_PRODUCT_COUNT;
                    }
                    else
                    {
                        _intProductCount = LCRComm.LCR2_PRODUCT_COUNT;
                    } // End if ( intVersionNumber == 600 )

                    // The new loader stays hidden except on models 260, 600 and 960 with a
                    // sub-version value of 1.11 or more.
                    _blnHideNewLoader = true;
                    switch( intVersionNumber )
                    {
                        case 260:
                        case 600:
                        case 960:
                        {
                            if (dblSubVersion >= 1.11)
                            {
                                _blnHideNewLoader = false;
                            }
                            break; 
                        }
                        default:
                        {
                            break; 
                        }
                    } //End switch( intVersionNumber )

                    // Any non-empty version string long enough for the fixed positions counts as
                    // success.
                    return true;
                } // End if (_strVersion != "")
            } // End of try block
            catch (Exception ex)
            {
               _log.ErrorException(ex.Message, ex);
            } // End of try:catch block
            finally {
               _log.Debug("END: ProcessVersion");
            }

            return false;
            //
            // End of method ProcessVersion ()
            //
        } // End of method ProcessVersion ()
        //*************************
        // Method: ProcessFieldInformation()
        //*************************
        public bool ProcessFieldInformation()
        {
            byte bytError = 215;
            int intHolder = 0;
            int intLoopIndex = 0;
            IntPtr unmanagedData = IntPtr.Zero;
            string strValue="";

            try
            {
               _log.Debug("START: ProcessFieldInformation");
               //
               // Retrieve the total number of supported fields
               //
               unmanagedData = Marshal.AllocHGlobal(1);
               // The field count comes back as a single byte, so at most 255 fields are described
               // and the 512-entry arrays always have room.
               bytError = clsLCPAPI.LCP02GetNumFields(unmanagedData);

               strValue = PtrToStringCodePage(unmanagedData);

               _log.Info("Trying to release native memory loc 21.");
               if (unmanagedData != System.IntPtr.Zero) {
                  Marshal.FreeHGlobal(unmanagedData);
                  unmanagedData = System.IntPtr.Zero;
               }
               _log.Info("Success releasing native memory loc 21.");


               // The count is the code of the first character of the one-byte reply.
               intHolder = Convert.ToByte((strValue.ToCharArray()[0]));
               if (bytError == 0)
               {

                  //
                  // Retrieve field types
                  //
                  unmanagedData = Marshal.AllocHGlobal(intHolder);
                  // The types and then the security levels are read into the same count-sized
                  // buffer, one byte per field in field-number order.
                  bytError = clsLCPAPI.LCP02GetFieldType(unmanagedData);
                  if (bytError == 0)
                  {
                     strValue = PtrToStringCodePage(unmanagedData, intHolder);
                     // Entries past the count keep their earlier values: type 0 from construction,
                     // or whatever a previous connection loaded.
                     foreach (char cWalk in strValue.ToCharArray(0, intHolder))
                     {
                        _bytFieldType[intLoopIndex++] = (Convert.ToByte(cWalk));
                     } // End of foreach (Char cWalk in strValue.ToCharArray(0, intHolder))


                     //
                     // Retrieve field security
                     //
                     bytError = clsLCPAPI.LCP02GetFieldSecurity(unmanagedData);
                     if (bytError == 0)
                     {
                        // The index restarts for the security table. Entries past the count keep
                        // 100 or the previous connection's values.
                        intLoopIndex = 0;
                        strValue = PtrToStringCodePage(unmanagedData, intHolder);
                        foreach (char cWalk in strValue.ToCharArray(0, intHolder))
                        {
                           _bytFieldSecurity[intLoopIndex++] = (Convert.ToByte(cWalk));
                        } // End of foreach (Char cWalk in strValue.ToCharArray(0, intHolder))

                        // True only when the count, the types and the security levels all loaded.
                        // A failed security read leaves the newly loaded types in place.
                        return true;
                     } // End of if (bytError == 0)
                  } // End of if (bytError == 0)
               } // End of if (bytError == 0)
            } // End of try block
            catch (Exception ex)
            {
               _log.ErrorException(ex.Message, ex);
            } // End of try:catch block
            finally {
               // Frees the second buffer on every path. The first buffer was freed right after the
               // count was read.
               _log.Info("Trying to release native memory loc 22.");
               if (unmanagedData != System.IntPtr.Zero) {
                  Marshal.FreeHGlobal(unmanagedData);
                  unmanagedData = System.IntPtr.Zero;
               }
               _log.Info("Success releasing native memory loc 22.");
               _log.Debug("END: ProcessFieldInformation");
            }

            return false;
            //
            // End of method ProcessFieldInformation ()
            //
        } // End of method ProcessFieldInformation ()
        //*************************
        // Method: ProcessPOS()
        //*************************
        public bool ProcessPOS()
        {
        
            string strHolder = "";

            try
            {
               _log.Debug("START: ProcessPOS");
                // POS defaults to not installed and is only looked up when ProcessVersion left the
                // LCR600 fields visible, so ProcessVersion must run first.
                _blnPOSInstalled = false;
            if (HideLCR600Fields == false)
            {
                strHolder = LCPGetField(clsLCPAPI.LCR_FIELDS.LCRF_FeaturesActivated);
                // Empty, NUL-only or error replies leave POS off. Otherwise bit 0x0001 of the
                // numeric features value turns it on, and a non-numeric reply throws in
                // Convert.ToUInt32 so the method returns false.
                if (strHolder != "" && strHolder != "\0" && strHolder.Contains("ERROR") != true)
                {
                    if (strHolder.Length > 0)
                    {
                        if ((Convert.ToUInt32(strHolder) & 0x0001) > 0)
                        {
                            _blnPOSInstalled = true;
                        }
                    }
                }            
            } // End of if 
                            
                // These two rules tie POS to 16 products: 16 without POS drops to 4, and 4 always
                // means no POS.
                if (ProductCount == LCR6_PRODUCT_COUNT && _blnPOSInstalled == false)
                {
                    ProductCount = LCR2_PRODUCT_COUNT;
                } // End if (ProductCount == LCR6_PRODUCT_COUNT && _blnPOSInstalled == false)

                if (ProductCount == LCR2_PRODUCT_COUNT)
                {
                    _blnPOSInstalled = false;
                }// End if (ProductCount == LCR2_PRODUCT_COUNT)

                return true;
            } // End of try block
            catch (Exception ex)
            {
               _log.ErrorException(ex.Message, ex);
            } // End of try:catch block
            finally {
               _log.Debug("END: ProcessPOS");
            }
            return false;
            //
            // End of method ProcessPOS ()
            //
        } // End of method ProcessPOS ()
        #endregion
        #region Support for integer, float and field type servicing routines
        //***************************
        // Method: ByteToInt16String()
        //***************************
        public string ByteToInt16String(string strValue)
        {
            Byte[] bytTemp = null;

            try
            {
               _log.Debug("START: ByteToInt16String");
                FloatByteArray objNew = new FloatByteArray();

                bytTemp = System.Text.Encoding.GetEncoding(1252).GetBytes(strValue);

                // FloatByteArray lays the bytes over the numeric fields, so no shifting is needed
                // to build the value.
                objNew.Byte1 = bytTemp[0];
                objNew.Byte2 = bytTemp[1];

                return objNew.int16Value.ToString();
            } // End of try block
            catch (Exception ex)
            {
               _log.ErrorException(ex.Message, ex);
            } // End of try:catch block
            finally {
               _log.Debug("END: ByteToInt16String");
            }
            return "";
            //
            // End of method ByteToInt16String ()
            //
        } // End of method ByteToInt16String ()
        //*************************
        // Method: ByteToInt32String()
        //*************************
        public string ByteToInt32String(string strValue)
        {
            byte[] bytTemp = null;

            try
            {
               _log.Debug("START: ByteToInt32String");
                FloatByteArray objNew = new FloatByteArray();

                // Only the first four bytes are used. Extra characters are ignored, and fewer than
                // four throws, giving an empty string.
                bytTemp = System.Text.Encoding.GetEncoding(1252).GetBytes(strValue);

                objNew.Byte1 = bytTemp[0];
                objNew.Byte2 = bytTemp[1];
                objNew.Byte3 = bytTemp[2];
                objNew.Byte4 = bytTemp[3];

                return objNew.int32Value.ToString();
            } // End of try block
            catch (Exception ex)
            {
               _log.ErrorException(ex.Message, ex);
            } // End of try:catch block
            finally {
               _log.Debug("END: ByteToInt32String");
            }
            return "";
            //
            // End of method ByteToInt32String ()
            //
        } // End of method ByteToInt32String ()
        //*************************
        // Method: ByteToUint32String()
        //*************************
        public string ByteToUInt32String(string strValue)
        {
            Byte[] bytTemp = null;

            try
            {
               _log.Debug("START: ByteToUInt32String");
                FloatByteArray objNew = new FloatByteArray();

                bytTemp = System.Text.Encoding.GetEncoding(1252).GetBytes(strValue);

                objNew.Byte1 = bytTemp[0];
                objNew.Byte2 = bytTemp[1];
                objNew.Byte3 = bytTemp[2];
                objNew.Byte4 = bytTemp[3];

                // The same four bytes as in ByteToInt32String, read as unsigned, so 0xFFFFFFFF
                // gives "4294967295" instead of "-1".
                return objNew.intU32Value.ToString();
            } // End of try block
            catch (Exception ex)
            {
               _log.ErrorException(ex.Message, ex);
            } // End of try:catch block
            finally {
               _log.Debug("END: ByteToUInt32String");
            }
            return "";
            //
            // End of method ByteToUInt32String ()
            //
        } // End of method ByteToUInt32String ()
        //*************************
        // Method: ByteToFloatString()
        //*************************
        public string ByteToFloatString(string strValue)
        {
            Byte[] bytTemp = null;

            try
            {
               _log.Debug("START: ByteToFloatString");
                FloatByteArray objNew = new FloatByteArray();

                bytTemp = System.Text.Encoding.GetEncoding(1252).GetBytes(strValue);

                objNew.Byte1 = bytTemp[0];
                objNew.Byte2 = bytTemp[1];
                objNew.Byte3 = bytTemp[2];
                objNew.Byte4 = bytTemp[3];

                return objNew.fltValue.ToString();
            } // End of try block
            catch (Exception ex)
            {
               _log.ErrorException(ex.Message, ex);
            } // End of try:catch block
            finally {
               _log.Debug("END: ByteToFloatString");
            }
            return "";
            //
            // End of method ByteToFloatString ()
            //
        } // End of method ByteToFloatString ()
        //***************************
        // Method: Int16ToByteString()
        //***************************
        public string Int16ToByteString(string strValue)
        {
            var strKeeper = "";

            try
            {
               _log.Debug("START: Int16ToByteString");
                FloatByteArray objNew = new FloatByteArray();
                // Int16.Parse throws on text that is not an integer or lies outside -32768 to
                // 32767. The catch turns that into an empty string, which StringToLCRData reports
                // as an invalid value.
                objNew.int16Value = (Int16.Parse(strValue));
                // Each byte becomes a char with the same code, low byte first.
                strKeeper += Convert.ToChar(objNew.Byte1);
                strKeeper += Convert.ToChar(objNew.Byte2);
                return strKeeper;
            } // End of try block
            catch (Exception ex)
            {
               _log.ErrorException(ex.Message, ex);
            } // End of try:catch block
            finally {
               _log.Debug("END: Int16ToByteString");
            }
            return "";
            //
            // End of method Int16ToByteString ()
            //
        } // End of method Int16ToByteString ()
        //***************************
        // Method: Int32ToByteString()
        //***************************
        public string Int32ToByteString(string strValue)
        {
            var strKeeper = "";

            try
            {
               _log.Debug("START: Int32ToByteString");
                FloatByteArray objNew = new FloatByteArray();
                // Same scheme with four bytes; for example 258 becomes the chars 2, 1, 0 and 0.
                objNew.int32Value = int.Parse(strValue);
                strKeeper += Convert.ToChar(objNew.Byte1);
                strKeeper += Convert.ToChar(objNew.Byte2);
                strKeeper += Convert.ToChar(objNew.Byte3);
                strKeeper += Convert.ToChar(objNew.Byte4);
                return strKeeper;
            } // End of try block
            catch (Exception ex)
            {
               _log.ErrorException(ex.Message, ex);
            } // End of try:catch block
            finally {
               _log.Debug("END: Int32ToByteString");
            }
            return "";
            //
            // End of method Int32ToByteString ()
            //
        } // End of method Int32ToByteString ()
        //***************************
        // Method: UInt32ToByteString()
        //***************************
        public string UInt32ToByteString(string strValue)
        {
            var strKeeper = "";

            try
            {
               _log.Debug("START: UInt32ToByteString");
                FloatByteArray objNew = new FloatByteArray();
                // Negative text fails uint.Parse and yields an empty string.
                objNew.intU32Value = uint.Parse(strValue);
                strKeeper += Convert.ToChar(objNew.Byte1);
                strKeeper += Convert.ToChar(objNew.Byte2);
                strKeeper += Convert.ToChar(objNew.Byte3);
                strKeeper += Convert.ToChar(objNew.Byte4);
                return strKeeper;
            } // End of try block
            catch (Exception ex)
            {
               _log.ErrorException(ex.Message, ex);
            } // End of try:catch block
            finally {
               _log.Debug("END: UInt32ToByteString");
            }
            return "";
            //
            // End of method UInt32ToByteString ()
            //
        } // End of method UInt32ToByteString ()
        //*************************
        // Method: FloatToByteString()
        //*************************
        public string FloatToByteString(string strValue)
        {
            var strKeeper = "";

            try
            {
               _log.Debug("START: FloatToByteString");
                FloatByteArray objNew = new FloatByteArray();
                // float.Parse follows the current culture, so the decimal separator in the text
                // must match the machine's setting.
                objNew.fltValue = float.Parse(strValue);
                strKeeper += Convert.ToChar(objNew.Byte1);
                strKeeper += Convert.ToChar(objNew.Byte2);
                strKeeper += Convert.ToChar(objNew.Byte3);
                strKeeper += Convert.ToChar(objNew.Byte4);
                return strKeeper;
            } // End of try block
            catch (Exception ex)
            {
               _log.ErrorException(ex.Message, ex);
            } // End of try:catch block
            finally {
               _log.Debug("END: FloatToByteString");
            }
            return "";
            //
            // End of method FloatToByteString ()
            //
        } // End of method FloatToByteString ()
        #endregion
        #region Support for Background color control
        //*******************************
        //  Method: ClearErrorBackground()
        //*******************************
        public void ClearErrorBackground(Control ctlWalk, bool blnClearText)
        {
            try
            {
               _log.Debug("START: ClearErrorBackground");
                // Matched on the exact type name, so subclasses are left unchanged.
                switch (ctlWalk.GetType().Name)
                {
                    case "C1DateEdit":
                    {
                        // A date edit is reset only when its back colour equals the error colour.
                        // AllowDrop serves as the error marker that SetErrorBackground sets.
                        if (ctlWalk.BackColor == _clrErrorColor)
                        {
                            ctlWalk.AllowDrop = false;
                            ctlWalk.BackColor = SystemColors.Control;
                        } // End if (ctlWalk.BackColor == _clrErrorColor)
                        break; 
                    }
                    case "TextBox":
                    {
                        // Only text boxes currently showing the error colour are reset: writable
                        // ones to Window, read-only ones to Control.
                        if (ctlWalk.BackColor == _clrErrorColor)
                        {
                            ctlWalk.BackColor = SystemColors.Window;
                            if (((TextBox)ctlWalk).ReadOnly)
                            {
                                ctlWalk.BackColor = SystemColors.Control;
                            } // End if (((TextBox)ctlWalk).ReadOnly)

                            // With blnClearText set, leftover "ERROR" text is removed too.
                            // WriteDataToLCR passes false and handles such text itself.
                            if (blnClearText && ctlWalk.Text.StartsWith("ERROR"))
                            {
                                ctlWalk.Text = "";
                            } // End if (blnClearText && ctlWalk.Text.StartsWith("ERROR"))
                        } // End if (ctlWalk.BackColor == _clrErrorColor)
                        break; 
                    }
                    case "C1Combo":
                    {
                        ((C1Combo)ctlWalk).EditorBackColor = SystemColors.Window;
                        // Combos are reset every time, whatever their current colour, and disabled
                        // ones get Control.
                        if (((C1Combo)ctlWalk).Enabled == false)
                        {
                            ((C1Combo)ctlWalk).EditorBackColor = SystemColors.Control;
                        } // End off(((C1Combo)ctlWalk).Enabled == false)
                        break; 
                    }
                }
            } // End of try block
            catch (Exception ex)
            {
               _log.ErrorException(ex.Message, ex);
            } // End of try:catch block
            finally {
               _log.Debug("END: ClearErrorBackground");
            }

            return;
            //
            // End of method ClearErrorBackground ()
            //
        } // End of method ClearErrorBackground ()
        //******************************
        // Method: SetErrorBackground()
        //******************************
        public void SetErrorBackground(Control ctlWalk)
        {

            try
            {
               _log.Debug("START: SetErrorBackground");
                // Text boxes get the error colour on their background and combos on their editor
                // area. Date edits get no colour here, only the AllowDrop marker.
                if (ctlWalk.GetType().Name == "TextBox")
                {
                    ctlWalk.BackColor = _clrErrorColor;
                } // End if (ctlWalk.GetType().Name == "TextBox")

                if (ctlWalk.GetType().Name == "C1Combo")
                {
                    ((C1Combo)ctlWalk).EditorBackColor = _clrErrorColor;
                } // End if (ctlWalk.GetType().Name == "C1Combo")

                // Contains is used rather than equality, so any type whose name contains
                // C1DateEdit is marked.
                if (ctlWalk.GetType().Name.Contains("C1DateEdit"))
                {
                    ctlWalk.AllowDrop = true;
                } // End if (ctlWalk.GetType().Name == "C1DateEdit")
            } // End of try block
            catch (Exception ex)
            {
               _log.ErrorException(ex.Message, ex);
            } // End of try:catch block
            finally {
               _log.Debug("END: SetErrorBackground");
            }
            return;
            //
            // End of method SetErrorBackground ()
            //
        } // End of method SetErrorBackground ()
        #endregion

        #region Structures for delivery status and float conversions
        /// <summary>
        /// Explicit layout puts every numeric field at offset 0, over the four bytes, so writing
        /// one member and reading another reinterprets the same bits. Int16 covers only Byte1 and
        /// Byte2, and Byte1 is the lowest-order byte on a little-endian machine.
        /// </summary>
        [StructLayout(LayoutKind.Explicit)]
        public struct FloatByteArray
        {
            [FieldOffset(0)]
            public Byte Byte1;
            [FieldOffset(1)]
            public Byte Byte2;
            [FieldOffset(2)]
            public Byte Byte3;
            [FieldOffset(3)]
            public Byte Byte4;
            [FieldOffset(0)]
            public Single fltValue;
            [FieldOffset(0)]
            public Int32 int32Value;
            [FieldOffset(0)]
            public Int16 int16Value;
            [FieldOffset(0)]
            public UInt32 intU32Value;
        }
        #endregion
    }

} // End of namespace LCRComm
