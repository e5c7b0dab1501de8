using System;
using System.Collections.Generic;
using System.Windows.Forms;
using System.Threading;
using System.IO;
using System.Runtime.InteropServices;
using System.Reflection;
using System.Data;
using System.Text;
using Microsoft.Win32;
using NLog;
using ManagedSLF;
using System.Drawing;

namespace NewLoader
{
    public class uclNewLoader : UserControl
    {
        //
        // HEX conversion constants.
        //
        private const int SECTOR_SIZE = 2048;
        /// <summary>
        /// BLOCK_SIZE is the number of image bytes FlashToLCR sends per program command, and a
        /// block made only of 0xFF bytes is skipped instead of sent. With 24576 bytes the length
        /// field written after the address is 0x60 0x00. SECTOR_SIZE above is the step between
        /// partial erase commands and the unit for the ticket progress count.
        /// </summary>
        private const int BLOCK_SIZE = 24576;
        /// <summary>
        /// Capacity of the two parallel arrays that map a legacy string address to its converted
        /// address; both store helpers refuse a new string once this many pairs are recorded.
        /// </summary>
        private const int MAX_STRINGS = 16384;
        /// <summary>
        /// Selectors passed to PerformHEXConversion: HEXCONV_LANGUAGE rebuilds the string tables
        /// and HEXCONV_TICKET rebuilds the ticket area; any other value returns the freshly
        /// allocated output with nothing written into it.
        /// </summary>
        private const int HEXCONV_LANGUAGE = 0;
        private const int HEXCONV_TICKET = 1;
        /// <summary>
        /// Number of five-character placeholder entries written at the start of the new list table
        /// when _blnSL200 is set, ahead of the converted lists; 40 entries take 200 bytes.
        /// </summary>
        private const int LIST_LEGACY_DUMMY_ENTRIES = 40;

        //
        // File positioning constants.
        //
        private const string EZ_NEW_FLASH_FILE = "EZCommandFileConfiguration.xml";
        /// <summary>
        /// Access codes for LCPSLFOpenFile; FlashSLFFile and OpenNewServerSLFFile open device files
        /// with SLFa_READWRITE.
        /// </summary>
        private const byte SLFa_READONLY = 0x00;
        private const byte SLFa_READWRITE = 0x01;
        /// <summary>
        /// Legacy string-table bounds used when _blnSL200 is set, as offsets into the image read
        /// from the HEX file. Each table runs from its constant to one byte before the next, so
        /// MISCELLANEOUS_TEXT spans 0xEB20 to 0xEB37: 24 bytes, or twelve 2-byte pointers.
        /// </summary>
        public const int LOCATION_LEGACY_MISCELLANEOUS_TEXT = 0xEB20;
        public const int LOCATION_LEGACY_MENU_LABEL = 0xEB38;
        public const int LOCATION_LEGACY_FIELD_LABEL = 0xEB48;
        /// <summary>
        /// The list head holds 3-byte entries (2-byte pointer plus count) from 0xEC10 to 0xEC5D,
        /// which is 78 bytes or 26 entries; LANGUAGE is used here only as the end of that table.
        /// </summary>
        public const int LOCATION_LEGACY_LIST_HEAD = 0xEC10;
        public const int LOCATION_LEGACY_LANGUAGE = 0xEC5E;
        /// <summary>
        /// Start of the 11-byte revision text. It also bounds string pointers: any legacy pointer
        /// at or above it is refused by the language store helper and by the list conversion.
        /// </summary>
        public const int LOCATION_LEGACY_LANGUAGE_REVISION = 0xF7F5;
        /// <summary>
        /// Layout used when _blnSL200 is false, with the same table order: MISCELLANEOUS_TEXT
        /// 0xE94A to 0xE961 is 12 pointers, MENU_LABEL 8, FIELD_LABEL 100, and LIST_HEAD 0xEA3A to
        /// 0xEAFF holds 66 three-byte entries.
        /// </summary>
        public const int LOCATION_LEGACY_600_MISCELLANEOUS_TEXT = 0xE94A;
        public const int LOCATION_LEGACY_600_MENU_LABEL = 0xE962;
        public const int LOCATION_LEGACY_600_FIELD_LABEL = 0xE972;
        public const int LOCATION_LEGACY_600_LIST_HEAD = 0xEA3A;
        public const int LOCATION_LEGACY_600_LANGUAGE = 0xEB00;
        public const int LOCATION_LEGACY_600_LANGUAGE_REVISION = 0xF7F5;
        /// <summary>
        /// New string-table layout with 4-byte big-endian pointers. MISCELLANEOUS_TEXT 0x3B700 to
        /// 0x3B72F holds 12, MENU_LABEL 8, and FIELD_LABEL 0x3B750 to 0x3B8DF holds 100, matching
        /// the legacy counts entry for entry.
        /// </summary>
        public const int LOCATION_NEW_MISCELLANEOUS_TEXT = 0x3B700;
        public const int LOCATION_NEW_MENU_LABEL = 0x3B730;
        public const int LOCATION_NEW_FIELD_LABEL = 0x3B750;
        /// <summary>
        /// New list table of 5-byte entries (4-byte pointer, 1-byte count), 1024 bytes up to
        /// LANGUAGE. Strings and list blocks are packed upward from LANGUAGE and may not pass
        /// REVISION_MESSAGE.
        /// </summary>
        public const int LOCATION_NEW_LIST_HEAD = 0x3B8E0;
        public const int LOCATION_NEW_LANGUAGE = 0x3BCE0;
        /// <summary>
        /// Destination of the 11 revision bytes, and the ceiling for the language string area
        /// during conversion.
        /// </summary>
        public const int LOCATION_NEW_REVISION_MESSAGE = 0x3DFC0;
        /// <summary>
        /// Legacy ticket area. ADDRESSES holds four 2-byte big-endian table pointers, and each of
        /// the first three tables ends where the next pointer starts. PRINT_HEADER is a single
        /// byte, and any string pointer at or above TICKET_NUMBER is refused.
        /// </summary>
        public const int LOCATION_LEGACY_ADDRESSES = 0xF800;
        public const int LOCATION_LEGACY_PRINT_HEADER = 0xF808;
        public const int LOCATION_LEGACY_LABELS = 0xF809;
        /// <summary>
        /// From TICKET_NUMBER to the end of the legacy area (0xFF6E to 0xFFFD), bytes are copied
        /// unchanged to the new area starting at 0x3FF70. Every offset inside that block matches;
        /// for example DIAGNOSTIC_MESSAGE sits 0x16 past TICKET_NUMBER in both layouts.
        /// </summary>
        public const int LOCATION_LEGACY_TICKET_NUMBER = 0xFF6E;
        public const int LOCATION_LEGACY_DIAGNOSTIC_MESSAGE = 0xFF84;
        public const int LOCATION_LEGACY_MULTIPLE_MESSAGE = 0xFFA9;
        public const int LOCATION_LEGACY_DUPLICATE_MESSAGE = 0xFFCE;
        public const int LOCATION_LEGACY_TICKET_REVISION = 0xFFF3;
        /// <summary>
        /// New ticket area, 0x3E000 to 0x3FFFF. Four 4-byte table pointers end at PRINT_HEADER, one
        /// header byte follows, and table data is packed upward from LABELS (0x3E014) and may not
        /// pass TICKET_NUMBER.
        /// </summary>
        public const int LOCATION_NEW_ADDRESSES = 0x3E000;
        public const int LOCATION_NEW_PRINT_HEADER = 0x3E010;
        public const int LOCATION_NEW_LABELS = 0x3E014;
        public const int LOCATION_NEW_TICKET_NUMBER = 0x3FF70;
        public const int LOCATION_NEW_DIAGNOSTIC_MESSAGE = 0x3FF86;
        public const int LOCATION_NEW_MULTIPLE_MESSAGE = 0x3FFAB;
        public const int LOCATION_NEW_DUPLICATE_MESSAGE = 0x3FFD0;
        /// <summary>
        /// TICKET_REVISION bounds the string copy in GetTicketStoreReturnAddress. TICKET_ADDRESSES
        /// is the last byte of the 256 KiB image and the end of both the 0xFF fill and the tail
        /// copy.
        /// </summary>
        public const int LOCATION_NEW_TICKET_REVISION = 0x3FFF5;
        public const int LOCATION_NEW_TICKET_ADDRESSES = 0x3FFFF;

        //
        // Bootloader constants.
        //
        private const byte PING_COMMAND = 0x7F;
        /// <summary>
        /// First byte of each bootloader command. FlashToLCR accepts a reply only when its first
        /// character repeats the command byte, and then reads the result from its third character
        /// as an ACK_CODE. ERASE_COMMAND carries the end address; ERASE_COMMAND2 carries one sector
        /// address per SECTOR_SIZE step.
        /// </summary>
        private const byte ERASE_COMMAND = 0x12;
        private const byte ERASE_COMMAND2 = 0x29;
        private const byte PROGRAM_COMMAND = 0x42;
        private const byte EXECUTE_COMMAND = 0xF3;
        /// <summary>
        /// A ping reply starting with this byte instead of the echoed ping makes ConnectToLCR send
        /// the sync sequence and ping again.
        /// </summary>
        private const byte PING_RESPONSE_1 = 0x11;
        /// <summary>
        /// Retry limit: FlashToLCR gives up once its retry counter exceeds 12, that is on the
        /// thirteenth counted failure since the last reset. PS_PROGRAMMING_DONE also stops polling
        /// after more than 12 waits.
        /// </summary>
        private const int RETRY_COUNT = 12;
        private const int IDLE_TIMEOUT = 70;

        //
        // Controls.
        //
        private System.ComponentModel.IContainer components;
        private Label lblFlashTicketFile;
        private Label lblFlashFirmwareFile;
        private Button btnFlashBrowseFirmware;
        private Button btnFlashBrowseTicket;
        private TextBox txtFlashTicket;
        private TextBox txtFlashFirmware;
        private CheckBox chkEnableTicket;
        private CheckBox chkEnableFirmware;
        private Button btnFlash;
        private OpenFileDialog ofdLCRLoader;
        private Label lblTitle;
        private GroupBox gbxLegacy;
        /// <summary>
        /// Grid columns by index: 0 name, 1 selected check box, 2 file name, and 3 the Browse
        /// button column added by the constructor. Every grid handler addresses cells by these
        /// indexes.
        /// </summary>
        private DataGridView dgwNewLoader;
        private DataGridViewTextBoxColumn colName;
        private DataGridViewCheckBoxColumn colEnabled;
        private DataGridViewTextBoxColumn colFilename;
        private CheckBox chkEnableAll;
        private Label lblSelectAll;

        //
        // Variables.
        //
        private bool    _blnCellContent = false;
        /// <summary>
        /// Rows of the XML configuration. Row i of table 0 backs grid row i, which is why the
        /// handlers index it with the grid's RowIndex; _strSaveFile is where each change is written
        /// back.
        /// </summary>
        private DataSet _dstNewFlashFile = null;
        private string  _strSaveFile = "";
        private NLog.Logger _log = LogManager.GetCurrentClassLogger();
        /// <summary>
        /// Shared with the delete threads. delRecords counts progress steps, and
        /// abortDelProgressBar is set by DeleteLCRSLF1 when the device delete returns, ending the
        /// pacing loop in DeleteLCRSLF. volatile makes each read see the other thread's latest
        /// write.
        /// </summary>
        private volatile int delRecords;
        private volatile bool abortDelProgressBar = false;
        /// <summary>
        /// Which bootloader job is running. FlashToLCR reads these flags when programming passes
        /// the end address to choose between finishing and sending EXECUTE_COMMAND; btnFlash_Click
        /// clears them only in its finally.
        /// </summary>
        private bool _blnFlashingFirmware;
        private bool _blnFlashingTicket;
        /// <summary>
        /// Set by ConnectToLCR after a recognised ping reply; FlashTicket skips the ping when it is
        /// already true.
        /// </summary>
        private bool _blnConnected;
        /// <summary>
        /// Stop flag for the worker loops. It is set by the progress form's cancel, by the retry
        /// limit and by successful completion; FlashToLCR and FlashToLCRSLF poll it.
        /// </summary>
        private bool _blnCancel;
        /// <summary>
        /// Result handed back from the FlashToLCR thread. The caller clears it before starting the
        /// thread and returns it after the dialog closes.
        /// </summary>
        private bool _blnFlashSuccess;
        /// <summary>
        /// Serial bootloader link, built in btnFlash_Click from the registry port name and used by
        /// ConnectToLCR and FlashToLCR.
        /// </summary>
        private LCRComm.LCRBootloaderComm _clsBootloaderComm;
        /// <summary>
        /// Chooses between the two legacy string layouts in PerformHEXConversion; when false the
        /// LOCATION_LEGACY_600 addresses are used.
        /// </summary>
        private bool _blnSL200;
        /// <summary>
        /// Conversion cursor: the next free address in the output image. Each conversion resets it,
        /// list conversion moves it past reserved blocks, and the store helpers advance it past
        /// each copied string.
        /// </summary>
        private int _intLongLocation;
        /// <summary>
        /// Number of pairs recorded so far. Pair i keeps the legacy address in _intUsedHexAddresses
        /// and the converted address in _intNewHexAddresses at the same index.
        /// </summary>
        private int _intUsedHexAddressCount;
        /// <summary>
        /// Board kind read from the third byte of the ping reply; FlashFirmware refuses anything
        /// but BT_MAIN and BT_DISPLAY.
        /// </summary>
        private BOARD_TYPE _intBoardType;
        private int[] _intUsedHexAddresses;
        private int[] _intNewHexAddresses;
        /// <summary>
        /// The flash progress form is called from worker threads (ProgressStep, SetRange,
        /// OperationComplete) while the UI thread shows it modally; _frmDelProgress plays the same
        /// role for deletes.
        /// </summary>
        private SystemFrameworkCS.frmProgress _frmProgress;
        private SystemFrameworkCS.frmProgress _frmDelProgress;
        private Thread _thdFlash;
        private Thread _thdDeleteProgress;
        private Thread _thdDeleteFile;
        /// <summary>
        /// Created once per flash click and reused for every grid row, so the replace prompts in
        /// FlashSLFFile all go through one dialog object.
        /// </summary>
        private TRSDialogs.MemoryBox memoryBox;
        /// <summary>
        /// Source file opened by FlashToLCRSLF. CreateSLFFile reads key details from it, so it must
        /// be open before OpenNewServerSLFFile runs.
        /// </summary>
        private SLFFile slfFile;

        //
        // Enumerations.
        //
        private enum ACK_CODE : int
        {
            /// <summary>
            /// Result code carried in the third character of an erase or program reply. AC_ERASING
            /// is the success value for both the erase and the program commands.
            /// </summary>
            AC_FAIL = 0,
            AC_ERASING = 1,
            AC_FAIL_VERIFY = 2,
        }

        private enum BOARD_TYPE : int
        {
            /// <summary>
            /// Values the ping reply uses for the board. BT_NONE, or any other value, leaves
            /// FlashFirmware no application text to match, so it stops.
            /// </summary>
            BT_NONE = 0,
            BT_MAIN = 1,
            BT_DISPLAY = 2,
        }

        private enum PROGRAM_STATE : int
        {
            /// <summary>
            /// States of the FlashToLCR loop. Firmware starts at PS_ERASE (one erase command with
            /// the end address); tickets start at PS_ERASE_PARTIAL (one erase per sector). Both
            /// then cycle PS_START_PROGRAMMING, PS_PROGRAMMING_1 and PS_PROGRAMMING_2 once per
            /// block, and PS_PROGRAMMING_3 and PS_PROGRAMMING_DONE send and confirm the execute
            /// command.
            /// </summary>
            PS_ERASE = 0,
            PS_ERASING = 1,
            PS_START_PROGRAMMING = 2,
            PS_PROGRAMMING_1 = 3,
            PS_PROGRAMMING_2 = 4,
            PS_PROGRAMMING_3 = 5,
            PS_PROGRAMMING_DONE = 6,
            PS_ERASE_PARTIAL = 7,
            PS_ERASING_2 = 8,
        }

        //
        // Constructor.
        //
        public uclNewLoader()
        {
            // Setup order matters. RestoreSettings sets the check boxes, which fires the
            // CheckedChanged handlers wired in InitializeComponent while the grid is still empty.
            // The Browse column is added last so it becomes column index 3, which the grid
            // handlers rely on. Any exception is logged and the control is left partly built.
            try
            {
                _log.Debug("START: uclNewLoader");

                //
                // Startup.
                //
                InitializeComponent();

                //
                // Restore settings.
                //
                RestoreSettings();

                //
                // Allocate memory for strings on download.
                //
                _intUsedHexAddresses = new int[MAX_STRINGS];
                // Both arrays are sized once here and reused by every conversion; only
                // _intUsedHexAddressCount is reset between runs.
                _intNewHexAddresses = new int[MAX_STRINGS];

                //
                // Get control events.
                //
                dgwNewLoader.CellContentClick += dgwNewLoader_CellContentClick;
                // CellValueChanged, together with the dirty-state commit, makes a check box change
                // take effect at once instead of when the cell loses focus. CellContentClick is
                // also attached by the designer, hence the _blnCellContent toggle.
                dgwNewLoader.CellValueChanged += dgwNewLoader_CellValueChanged;
                dgwNewLoader.CurrentCellDirtyStateChanged += dgwNewLoader_CurrentCellDirtyStateChanged;

                //
                // Add DataGridView button column to file grid.
                //
                DataGridViewDisableButtonColumn col = new DataGridViewDisableButtonColumn();
                // DataGridViewDisableButtonColumn supplies cells with an Enabled property, and
                // dgwNewLoader_CellValueChanged ties that property to the row's check box.
                col.Name = "Browse";
                col.Width = 50;
                dgwNewLoader.Columns.Add(col);

                //
                // Add button click handler.
                //
                chkEnableAll.Click += chkEnableAll_Click;
            }
            catch (Exception ex)
            {
                //
                // Log the error.
                //
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: uclNewLoader");
            }
        }

        //
        // Destructor.
        //
        ~uclNewLoader()
        {
        }

        //
        // Cleanup.
        //
        public void Dispose()
        {
            //
            // Cleanup the control.
            //
            base.Dispose();
        }

        /// <summary>
        /// Disposes the designer container when called with disposing true. The public Dispose
        /// reaches here through base.Dispose, which calls Dispose(true).
        /// </summary>
        protected override void Dispose(bool disposing)
        {
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        #region Component Designer generated code
        /// <summary>
        /// Designer layout. The firmware and ticket rows sit in gbxLegacy, the grid gets its first
        /// three columns, and btnFlash and both browse buttons start disabled until a check box
        /// enables them. CellContentClick is attached here as well as in the constructor.
        /// </summary>
        private void InitializeComponent()
        {
            this.lblFlashTicketFile = new System.Windows.Forms.Label();
            this.lblFlashFirmwareFile = new System.Windows.Forms.Label();
            this.btnFlashBrowseFirmware = new System.Windows.Forms.Button();
            this.btnFlashBrowseTicket = new System.Windows.Forms.Button();
            this.txtFlashTicket = new System.Windows.Forms.TextBox();
            this.txtFlashFirmware = new System.Windows.Forms.TextBox();
            this.chkEnableTicket = new System.Windows.Forms.CheckBox();
            this.chkEnableFirmware = new System.Windows.Forms.CheckBox();
            this.btnFlash = new System.Windows.Forms.Button();
            this.ofdLCRLoader = new System.Windows.Forms.OpenFileDialog();
            this.lblTitle = new System.Windows.Forms.Label();
            this.gbxLegacy = new System.Windows.Forms.GroupBox();
            this.dgwNewLoader = new System.Windows.Forms.DataGridView();
            this.colName = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.colEnabled = new System.Windows.Forms.DataGridViewCheckBoxColumn();
            this.colFilename = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.chkEnableAll = new System.Windows.Forms.CheckBox();
            this.lblSelectAll = new System.Windows.Forms.Label();
            this.gbxLegacy.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.dgwNewLoader)).BeginInit();
            this.SuspendLayout();
            // 
            // lblFlashTicketFile
            // 
            this.lblFlashTicketFile.AutoSize = true;
            this.lblFlashTicketFile.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.lblFlashTicketFile.Location = new System.Drawing.Point(6, 50);
            this.lblFlashTicketFile.Name = "lblFlashTicketFile";
            this.lblFlashTicketFile.Size = new System.Drawing.Size(40, 13);
            this.lblFlashTicketFile.TabIndex = 25;
            this.lblFlashTicketFile.Text = "Ticket:";
            // 
            // lblFlashFirmwareFile
            // 
            this.lblFlashFirmwareFile.AutoSize = true;
            this.lblFlashFirmwareFile.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.lblFlashFirmwareFile.Location = new System.Drawing.Point(6, 24);
            this.lblFlashFirmwareFile.Name = "lblFlashFirmwareFile";
            this.lblFlashFirmwareFile.Size = new System.Drawing.Size(52, 13);
            this.lblFlashFirmwareFile.TabIndex = 23;
            this.lblFlashFirmwareFile.Text = "Firmware:";
            // 
            // btnFlashBrowseFirmware
            // 
            this.btnFlashBrowseFirmware.Enabled = false;
            this.btnFlashBrowseFirmware.Location = new System.Drawing.Point(652, 18);
            this.btnFlashBrowseFirmware.Name = "btnFlashBrowseFirmware";
            this.btnFlashBrowseFirmware.Size = new System.Drawing.Size(51, 23);
            this.btnFlashBrowseFirmware.TabIndex = 2;
            this.btnFlashBrowseFirmware.Text = "...";
            this.btnFlashBrowseFirmware.UseVisualStyleBackColor = true;
            this.btnFlashBrowseFirmware.Click += new System.EventHandler(this.btnFlashBrowseFirmware_Click);
            // 
            // btnFlashBrowseTicket
            // 
            this.btnFlashBrowseTicket.Enabled = false;
            this.btnFlashBrowseTicket.Location = new System.Drawing.Point(652, 45);
            this.btnFlashBrowseTicket.Name = "btnFlashBrowseTicket";
            this.btnFlashBrowseTicket.Size = new System.Drawing.Size(51, 23);
            this.btnFlashBrowseTicket.TabIndex = 6;
            this.btnFlashBrowseTicket.Text = "...";
            this.btnFlashBrowseTicket.UseVisualStyleBackColor = true;
            this.btnFlashBrowseTicket.Click += new System.EventHandler(this.btnFlashBrowseTicket_Click);
            // 
            // txtFlashTicket
            // 
            this.txtFlashTicket.Enabled = false;
            this.txtFlashTicket.Location = new System.Drawing.Point(170, 46);
            this.txtFlashTicket.Name = "txtFlashTicket";
            this.txtFlashTicket.Size = new System.Drawing.Size(476, 20);
            this.txtFlashTicket.TabIndex = 5;
            // 
            // txtFlashFirmware
            // 
            this.txtFlashFirmware.Enabled = false;
            this.txtFlashFirmware.Location = new System.Drawing.Point(170, 21);
            this.txtFlashFirmware.Name = "txtFlashFirmware";
            this.txtFlashFirmware.Size = new System.Drawing.Size(476, 20);
            this.txtFlashFirmware.TabIndex = 1;
            // 
            // chkEnableTicket
            // 
            this.chkEnableTicket.AutoSize = true;
            this.chkEnableTicket.Location = new System.Drawing.Point(130, 50);
            this.chkEnableTicket.Name = "chkEnableTicket";
            this.chkEnableTicket.Size = new System.Drawing.Size(15, 14);
            this.chkEnableTicket.TabIndex = 3;
            this.chkEnableTicket.UseVisualStyleBackColor = true;
            this.chkEnableTicket.CheckedChanged += new System.EventHandler(this.chkEnableTicket_CheckedChanged);
            // 
            // chkEnableFirmware
            // 
            this.chkEnableFirmware.AutoSize = true;
            this.chkEnableFirmware.Location = new System.Drawing.Point(130, 24);
            this.chkEnableFirmware.Name = "chkEnableFirmware";
            this.chkEnableFirmware.Size = new System.Drawing.Size(15, 14);
            this.chkEnableFirmware.TabIndex = 0;
            this.chkEnableFirmware.UseVisualStyleBackColor = true;
            this.chkEnableFirmware.CheckedChanged += new System.EventHandler(this.chkEnableFirmware_CheckedChanged);
            // 
            // btnFlash
            // 
            this.btnFlash.Enabled = false;
            this.btnFlash.Font = new System.Drawing.Font("Microsoft Sans Serif", 10F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.btnFlash.Location = new System.Drawing.Point(270, 425);
            this.btnFlash.Name = "btnFlash";
            this.btnFlash.Size = new System.Drawing.Size(243, 28);
            this.btnFlash.TabIndex = 3;
            this.btnFlash.Text = "Flash Selected to Connected LCR";
            this.btnFlash.UseVisualStyleBackColor = true;
            this.btnFlash.Click += new System.EventHandler(this.btnFlash_Click);
            // 
            // lblTitle
            // 
            this.lblTitle.AutoSize = true;
            this.lblTitle.Font = new System.Drawing.Font("Microsoft Sans Serif", 16F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.lblTitle.Location = new System.Drawing.Point(190, 13);
            this.lblTitle.Name = "lblTitle";
            this.lblTitle.Size = new System.Drawing.Size(299, 26);
            this.lblTitle.TabIndex = 26;
            this.lblTitle.Text = "Flash LectroCount LCR600";
            // 
            // gbxLegacy
            // 
            this.gbxLegacy.Controls.Add(this.txtFlashFirmware);
            this.gbxLegacy.Controls.Add(this.chkEnableFirmware);
            this.gbxLegacy.Controls.Add(this.chkEnableTicket);
            this.gbxLegacy.Controls.Add(this.lblFlashTicketFile);
            this.gbxLegacy.Controls.Add(this.txtFlashTicket);
            this.gbxLegacy.Controls.Add(this.btnFlashBrowseTicket);
            this.gbxLegacy.Controls.Add(this.lblFlashFirmwareFile);
            this.gbxLegacy.Controls.Add(this.btnFlashBrowseFirmware);
            this.gbxLegacy.Location = new System.Drawing.Point(40, 85);
            this.gbxLegacy.Name = "gbxLegacy";
            this.gbxLegacy.Size = new System.Drawing.Size(703, 77);
            this.gbxLegacy.TabIndex = 1;
            this.gbxLegacy.TabStop = false;
            this.gbxLegacy.Text = "Legacy Files";
            // 
            // dgwNewLoader
            // 
            this.dgwNewLoader.AllowUserToAddRows = false;
            this.dgwNewLoader.AllowUserToDeleteRows = false;
            this.dgwNewLoader.AllowUserToResizeColumns = false;
            this.dgwNewLoader.AllowUserToResizeRows = false;
            this.dgwNewLoader.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            this.dgwNewLoader.Columns.AddRange(new System.Windows.Forms.DataGridViewColumn[] {
            this.colName,
            this.colEnabled,
            this.colFilename});
            this.dgwNewLoader.Location = new System.Drawing.Point(40, 168);
            this.dgwNewLoader.MultiSelect = false;
            this.dgwNewLoader.Name = "dgwNewLoader";
            this.dgwNewLoader.RowHeadersVisible = false;
            this.dgwNewLoader.Size = new System.Drawing.Size(703, 251);
            this.dgwNewLoader.TabIndex = 2;
            this.dgwNewLoader.CellContentClick += new System.Windows.Forms.DataGridViewCellEventHandler(this.dgwNewLoader_CellContentClick);
            // 
            // colName
            // 
            this.colName.Frozen = true;
            this.colName.HeaderText = "Name";
            this.colName.Name = "colName";
            this.colName.ReadOnly = true;
            this.colName.Resizable = System.Windows.Forms.DataGridViewTriState.False;
            this.colName.Width = 110;
            // 
            // colEnabled
            // 
            this.colEnabled.HeaderText = "Selected";
            this.colEnabled.Name = "colEnabled";
            this.colEnabled.Resizable = System.Windows.Forms.DataGridViewTriState.False;
            this.colEnabled.Width = 55;
            // 
            // colFilename
            // 
            this.colFilename.HeaderText = "Filename";
            this.colFilename.MaxInputLength = 256;
            this.colFilename.Name = "colFilename";
            this.colFilename.ReadOnly = true;
            this.colFilename.Resizable = System.Windows.Forms.DataGridViewTriState.False;
            this.colFilename.Width = 485;
            // 
            // chkEnableAll
            // 
            this.chkEnableAll.AutoSize = true;
            this.chkEnableAll.Location = new System.Drawing.Point(170, 58);
            this.chkEnableAll.Name = "chkEnableAll";
            this.chkEnableAll.Size = new System.Drawing.Size(15, 14);
            this.chkEnableAll.TabIndex = 0;
            this.chkEnableAll.UseVisualStyleBackColor = true;
            // 
            // lblSelectAll
            // 
            this.lblSelectAll.AutoSize = true;
            this.lblSelectAll.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.lblSelectAll.Location = new System.Drawing.Point(46, 59);
            this.lblSelectAll.Name = "lblSelectAll";
            this.lblSelectAll.Size = new System.Drawing.Size(54, 13);
            this.lblSelectAll.TabIndex = 31;
            this.lblSelectAll.Text = "Select All:";
            // 
            // uclNewLoader
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.Controls.Add(this.lblSelectAll);
            this.Controls.Add(this.chkEnableAll);
            this.Controls.Add(this.dgwNewLoader);
            this.Controls.Add(this.gbxLegacy);
            this.Controls.Add(this.lblTitle);
            this.Controls.Add(this.btnFlash);
            this.Name = "uclNewLoader";
            this.Size = new System.Drawing.Size(782, 461);
            this.gbxLegacy.ResumeLayout(false);
            this.gbxLegacy.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.dgwNewLoader)).EndInit();
            this.ResumeLayout(false);
            this.PerformLayout();
        }
        #endregion

        ///////////////////////////////////////////////////////////////////////////////////////
        //                            User Interface Events                                  //
        ///////////////////////////////////////////////////////////////////////////////////////
        #region User Interface Events
        private void btnFlashBrowseFirmware_Click(object sender, EventArgs e)
        {
            // Opens the picker on the last used folder and name with only .s19 files shown. On OK
            // it puts the full path in txtFlashFirmware and saves folder and name separately under
            // FlashFirmwarePath and FlashFirmwareFile.
            DialogResult result = DialogResult.None;

            try
            {
                _log.Debug("START: btnFlashBrowseFirmware_Click");

                ofdLCRLoader.Title = "Pick LCR Board Firmware File";
                ofdLCRLoader.InitialDirectory = SystemFrameworkCS.clsFunctions.ReadPeristantSetting("EZCommand", "NewLoader", "FlashFirmwarePath");
                ofdLCRLoader.FileName = SystemFrameworkCS.clsFunctions.ReadPeristantSetting("EZCommand", "NewLoader", "FlashFirmwareFile");

                // The settings store returns "-1" for a missing value, so that value is cleared
                // rather than offered as a file name.
                if (ofdLCRLoader.FileName == "-1")
                {
                    ofdLCRLoader.FileName = "";
                }

                ofdLCRLoader.Filter = "Firmware files (*.s19)|*.s19";

                result = ofdLCRLoader.ShowDialog();
     
                if (result == DialogResult.OK)
                {
                    txtFlashFirmware.Text = ofdLCRLoader.FileName;
                    FileInfo fio = new FileInfo(ofdLCRLoader.FileName);

                    // Folder and name are stored apart; RestoreSettings joins them with a
                    // backslash to refill the text box next time the control is built.
                    SystemFrameworkCS.clsFunctions.SavePeristantSetting("EZCommand", "NewLoader", "FlashFirmwarePath", fio.DirectoryName);

                    SystemFrameworkCS.clsFunctions.SavePeristantSetting("EZCommand", "NewLoader", "FlashFirmwareFile", fio.Name);

                    fio = null;
                }
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: btnFlashBrowseFirmware_Click");
            }
        }

        /// <summary>
        /// Same as the firmware picker but for .hex ticket files, stored under TicketFirmwarePath
        /// and TicketFirmwareFile.
        /// </summary>
        private void btnFlashBrowseTicket_Click(object sender, EventArgs e)
        {
            DialogResult result = DialogResult.None;

            try
            {
                _log.Debug("START: btnFlashBrowseTicket_Click");

                ofdLCRLoader.Title = "Pick LCR Board Ticket File";
                ofdLCRLoader.InitialDirectory = SystemFrameworkCS.clsFunctions.ReadPeristantSetting("EZCommand", "NewLoader", "TicketFirmwarePath");
                ofdLCRLoader.FileName = SystemFrameworkCS.clsFunctions.ReadPeristantSetting("EZCommand", "NewLoader", "TicketFirmwareFile");

                if (ofdLCRLoader.FileName == "-1")
                {
                    ofdLCRLoader.FileName = "";
                }

                ofdLCRLoader.Filter = "Ticket files (*.hex)|*.hex";

                result = ofdLCRLoader.ShowDialog();
     
                if (result == DialogResult.OK)
                {
                    txtFlashTicket.Text = ofdLCRLoader.FileName;
                    FileInfo fio = new FileInfo(ofdLCRLoader.FileName);

                    SystemFrameworkCS.clsFunctions.SavePeristantSetting("EZCommand", "NewLoader", "TicketFirmwarePath", fio.DirectoryName);

                    SystemFrameworkCS.clsFunctions.SavePeristantSetting("EZCommand", "NewLoader", "TicketFirmwareFile", fio.Name);

                    fio = null;
                }
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: btnFlashBrowseTicket_Click");
            }
        }

        /// <summary>
        /// Runs one complete flash. It checks the inputs, programs firmware and then ticket over
        /// the serial bootloader, closes that port, and then sends each selected grid file through
        /// the file server. Every failed check shows a message and returns; the finally always
        /// closes the file server, closes the serial port and clears the connection and flashing
        /// flags.
        /// </summary>
        private void btnFlash_Click(object sender, EventArgs e)
        {
            // Records whether LCPFileServerOpen succeeded, so the finally aborts a file-server
            // session only when one was opened.
            bool    blnFileServerMode   = false;
            // Set when at least one grid row is checked and has a file name; the file-server phase
            // runs only then.
            bool    blnDownloadFiles    = false;
            byte    bytCode             = 0;

            try
            {
                _log.Debug("START: btnFlash_Click");

                //
                // Check if the serial port is already open.
                //
                if (_clsBootloaderComm != null)
                {
                    _clsBootloaderComm.SerialPortClose();
                }

                //
                // Get the configured serial port.
                //
                RegistryKey regEnvironment = Registry.CurrentUser.OpenSubKey("Software\\MiveRix\\LCR\\Environment");
                if (regEnvironment != null)
                {
                    string strPortName = (string)regEnvironment.GetValue("PortName", "");
                    if (strPortName != "")
                    {
                        _clsBootloaderComm = new LCRComm.LCRBootloaderComm(strPortName);
                    }
                    regEnvironment.Close();
                }

                if (_clsBootloaderComm == null)
                {
                    _log.Info("btnFlash_Click: Communication settings incomplete.");
                    MessageBox.Show("Goto Tools->Setup Communication to configure communication settings before flashing.", "EZCommand");
                    return;
                }

                //
                // Validate checkbox and text.
                //
                if ((!chkEnableFirmware.Checked) && (!chkEnableTicket.Checked) && (!GridEntrySelected()))
                {
                    _log.Info("btnFlash_Click: User selected nothing to program");
                    MessageBox.Show("At least one checkbox specifying a file to program must be selected.", "EZCommand");
                    return;
                }

                // A checked firmware box needs a file name; the text is trimmed before the test,
                // so blanks alone count as empty.
                if ((chkEnableFirmware.Checked) && (txtFlashFirmware.Text.Trim() == ""))
                {
                    MessageBox.Show("A firmware filename is required when the firmware checkbox is selected.  Please specify a file or " +
                                    "uncheck the firmware checkbox.", "EZCommand");
                    return;
                }

                if (chkEnableTicket.Checked == true)
                {
                    if (txtFlashTicket.Text.Trim() == "")
                    {
                        MessageBox.Show("A ticket filename is required when the ticket checkbox is selected. " +
                                        "Please specify a file or uncheck the ticket checkbox.", "EZCommand");
                        return;
                    }

                    // Ticket files must have a name starting with ST, compared case-insensitively
                    // on the name without its folder.
                    if (new FileInfo(txtFlashTicket.Text).Name.ToUpper().StartsWith("ST") == false)
                    {
                        MessageBox.Show("A ticket filename must start with 'ST'.  Please validate that the correct file was selected.", "EZCommand");
                        return;
                    }
                }

                // Firmware alone is allowed only for names starting with SR00 (any case) or 84040;
                // any other firmware file must be paired with a ticket.
                if ((chkEnableFirmware.Checked) &&
                    (!new FileInfo(txtFlashFirmware.Text).Name.ToUpper().StartsWith("SR00")) &&
                    (!new FileInfo(txtFlashFirmware.Text).Name.StartsWith("84040")) &&
                    (!chkEnableTicket.Checked))
                {
                    MessageBox.Show("When flashing a firmware file, the ticket file is also required. Please specify a file.", "EZCommand");
                    return;
                }

                // A ticket on its own is refused. FlashTicket therefore always runs right after a
                // successful FlashFirmware in the same click and finds _blnConnected already set.
                if ((chkEnableFirmware.Checked == false) && (chkEnableTicket.Checked == true))
                {
                    MessageBox.Show("When flashing a ticket file, the firmware file is also required. Please specify a file.", "EZCommand");
                    return;
                }

                // Each checked row must have a file name in column 2; blnDownloadFiles records
                // that the grid phase is needed.
                foreach (DataGridViewRow row in dgwNewLoader.Rows)
                {
                    if (Convert.ToBoolean(row.Cells[1].Value))
                    {
                        //
                        // Validate checkbox and text.
                        //
                        if (row.Cells[2].Value.ToString().Trim() == "")
                        {
                            MessageBox.Show("A " + row.Cells[0].Value.ToString() +
                                            " filename is required when the " + row.Cells[0].Value.ToString() +
                                            " checkbox is selected.  Please specify a file or uncheck the " + row.Cells[0].Value.ToString() +
                                            " checkbox", "EZCommand");
                            return;
                        }

                        blnDownloadFiles = true;
                    }
                }

                //
                // Start download process.
                //
                if (chkEnableFirmware.Checked)
                {
                    // _blnCancel is cleared before each job because the previous worker loop ended
                    // by setting it. _blnFlashingFirmware tells FlashToLCR which ending to take.
                    this.Cursor = Cursors.WaitCursor;
                    _blnCancel = false;
                    _blnFlashingFirmware = true;

                    // On failure the method returns at once; the finally still restores the cursor
                    // and closes the port.
                    if (FlashFirmware() == false)
                    {
                        UpdateStatus("Flash firmware failed", false, false, true);
                        return;
                    }


                    this.Cursor = Cursors.Default;
                }
            
                if (chkEnableTicket.Checked)
                {
                    // Same preparation as for firmware. _blnFlashingFirmware is still set from the
                    // firmware step while the ticket is programmed, because only the finally
                    // clears it.
                    this.Cursor = Cursors.WaitCursor;
                    _blnCancel = false;
                    _blnFlashingTicket = true;

                    if (FlashTicket() == false)
                    {
                        UpdateStatus("Flash ticket failed", false, false, true);
                        return;
                    }
                }

                //
                // Close the bootloader serial port.
                //
                if (_clsBootloaderComm != null)
                {
                    // The bootloader port is released before the file-server API opens its own
                    // connection.
                    _clsBootloaderComm.SerialPortClose();
                }

                // The half-second pause, with DoEvents on both sides so the window keeps
                // processing messages, separates the serial bootloader session from the
                // file-server session.
                Application.DoEvents();
                Thread.Sleep(500);
                Application.DoEvents();

                if (blnDownloadFiles == true)
                {
                    //
                    // Start download process.
                    //
                    if ((bytCode = LCPInstallOpen()) == 0)
                    {
                        if ((bytCode = LCPFileServerOpen()) == 0)
                        {
                            blnFileServerMode = true;

                            // One MemoryBox serves all rows of this click.
                            memoryBox = new TRSDialogs.MemoryBox();

                            foreach (DataGridViewRow row in dgwNewLoader.Rows)
                            {
                                if (Convert.ToBoolean(row.Cells[1].Value))
                                {
                                    // A zero SpecifiedNode is reported as no node specified and
                                    // stops the run before any file is sent.
                                    if (SystemFrameworkCS.clsVariablesCS._clsLCRComm.SpecifiedNode == 0)
                                    {
                                        UpdateStatus("No node specified.", false, false, true);
                                        return;
                                    }

                                    this.Cursor = Cursors.WaitCursor;
                                    _blnCancel = false;

                                    // FlashSLFFile returns false only after an exception.
                                    // Declining a replace, or a failed delete, still returns true,
                                    // and the loop goes on to the next row.
                                    if (FlashSLFFile(row.Cells[2].Value.ToString()) == false)
                                    {
                                        return;
                                    }
                                }
                            }
                        }
                        else
                        {
                            UpdateStatus("Could not open the file server on the LCR, LCPfsreq error = " + bytCode, false, false, true);
                        }
                    }
                    else
                    {
                        UpdateStatus("Could not open the serial port, LCPInstall error = " + bytCode, false, false, true);
                    }
                }
            }
            catch (Exception ex)
            {
                //
                // Log the error.
                //
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                //
                // Close the file server port before returning.
                //
                LCPFileServerClose(blnFileServerMode);

                //
                // Close the bootloader serial port.
                //
                if (_clsBootloaderComm != null)
                {
                    _clsBootloaderComm.SerialPortClose();
                }

                // Clearing _blnConnected forces the next click to ping the bootloader again.
                _blnConnected = false;
                _blnFlashingFirmware = false;
                _blnFlashingTicket = false;

                this.Cursor = Cursors.Default;

                _log.Debug("END: btnFlash_Click");
            }
        }

        /// <summary>
        /// Sets or clears every selection at once. Each assignment fires the matching
        /// CheckedChanged or CellValueChanged handler, so settings and the XML file are saved once
        /// per item. The handler is attached to Click rather than CheckedChanged, so the other
        /// handlers can clear chkEnableAll in code without calling back here.
        /// </summary>
        private void chkEnableAll_Click(object sender, System.EventArgs e)
        {
            if (chkEnableAll.Checked)
            {
                chkEnableFirmware.Checked = true;
                chkEnableTicket.Checked = true;

                foreach(DataGridViewRow row in dgwNewLoader.Rows)
                {
                    row.Cells[1].Value = true;
                }
            }
            else
            {
                chkEnableFirmware.Checked = false;
                chkEnableTicket.Checked = false;

                foreach (DataGridViewRow row in dgwNewLoader.Rows)
                {
                    row.Cells[1].Value = false;
                }
            }
        }

        /// <summary>
        /// Saves the check state and enables the firmware text box and picker when checked. When
        /// unchecked it disables btnFlash only if nothing else (ticket or grid row) is selected,
        /// and it clears chkEnableAll.
        /// </summary>
        private void chkEnableFirmware_CheckedChanged(object sender, EventArgs e)
        {
            try
            {
                _log.Debug("START: chkEnableFirmware_CheckedChanged");

                SystemFrameworkCS.clsFunctions.SavePeristantSetting("EZCommand", "NewLoader", "FlashFirmwareChecked",
                                                                    chkEnableFirmware.Checked.ToString());

                if (chkEnableFirmware.Checked)
                {
                    txtFlashFirmware.Enabled = true;
                    btnFlashBrowseFirmware.Enabled = true;
                    btnFlash.Enabled = true;
                }
                else
                {
                    txtFlashFirmware.Enabled = false;
                    btnFlashBrowseFirmware.Enabled = false;
                    if ((!chkEnableTicket.Checked) && !GridEntrySelected())
                    {
                        btnFlash.Enabled = false;
                    }
                    chkEnableAll.Checked = false;
                }
            }
            catch (Exception ex)
            {
                //
                // Log the error.
                //
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: chkEnableFirmware_CheckedChanged");
            }
        }

        /// <summary>
        /// Ticket counterpart of chkEnableFirmware_CheckedChanged, saved under
        /// TicketFirmwareChecked.
        /// </summary>
        private void chkEnableTicket_CheckedChanged(object sender, EventArgs e)
        {
            try
            {
                _log.Debug("START: chkEnableTicket_CheckedChanged");

                SystemFrameworkCS.clsFunctions.SavePeristantSetting("EZCommand", "NewLoader", "TicketFirmwareChecked",
                                                                    chkEnableTicket.Checked.ToString());

                if (chkEnableTicket.Checked)
                {
                    txtFlashTicket.Enabled = true;
                    btnFlashBrowseTicket.Enabled = true;
                    btnFlash.Enabled = true;
                }
                else
                {
                    txtFlashTicket.Enabled = false;
                    btnFlashBrowseTicket.Enabled = false;
                    if ((!chkEnableFirmware.Checked) && (!GridEntrySelected()))
                    {
                        btnFlash.Enabled = false;
                    }
                    chkEnableAll.Checked = false;
                }
            }
            catch (Exception ex)
            {
                //
                // Log the error.
                //
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: chkEnableTicket_CheckedChanged");
            }
        }

        /// <summary>
        /// Raised by the progress form's cancel. Setting _blnCancel makes the running FlashToLCR or
        /// FlashToLCRSLF loop stop at its next check.
        /// </summary>
        private void _frmProgress_EventUserCancel()
        {
            try
            {
                _log.Debug("START: _frmProgress_EventUserCancel");
                UpdateStatus("User cancelled flash process.", false, false, true);
                _blnCancel = true;
            }
            catch (Exception ex)
            {
                //
                // Log the error.
                //
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: _frmProgress_EventUserCancel");
            }
        }

        /// <summary>
        /// Column 3 is the Browse button and column 1 the check box. A Browse click on an enabled
        /// row opens a picker on the row's stored file; on OK the path goes into both the grid and
        /// the configuration file.
        /// </summary>
        private void dgwNewLoader_CellContentClick(object sender, DataGridViewCellEventArgs e)
        {
            DialogResult result = DialogResult.None;

            try
            {
                _log.Debug("START: dgwNewLoader_CellContentClick");

                if (e.ColumnIndex == 3)
                {
                    if (e.RowIndex > -1)
                    {
                        //
                        // Only process row if it is enabled.
                        //
                        if (((DataGridViewDisableButtonCell)dgwNewLoader.Rows[e.RowIndex].Cells[3]).Enabled == false)
                        {
                            return;
                        }

                        // Only the second of the two calls per click gets past here (see
                        // _blnCellContent).
                        if (_blnCellContent == false)
                        {
                            _blnCellContent = true;
                            return;
                        }

                        _blnCellContent = false;

                        ofdLCRLoader.Title = "Pick LCR Board " + dgwNewLoader.Rows[e.RowIndex].Cells[0].Value + " File";
                        // The stored value is the full file path. It serves as the starting
                        // location and, through FileInfo, supplies the preselected name.
                        ofdLCRLoader.InitialDirectory = _dstNewFlashFile.Tables[0].Rows[e.RowIndex]["Filename"].ToString();

                        if (_dstNewFlashFile.Tables[0].Rows[e.RowIndex]["Filename"].ToString() != "")
                        {
                            FileInfo strFile = new FileInfo(_dstNewFlashFile.Tables[0].Rows[e.RowIndex]["Filename"].ToString());
                            ofdLCRLoader.FileName = strFile.Name;
                        }
                        else
                        {
                            ofdLCRLoader.FileName = "";
                        }

                        // Rows whose name contains Configured list ticket files first in the
                        // filter; all other rows list language files first.
                        if (dgwNewLoader.Rows[e.RowIndex].Cells[0].Value.ToString().Contains("Configured"))
                        {
                            ofdLCRLoader.Filter = "Ticket files (*.TKT)|*.TKT|Language files (*.LNG)|*.LNG|SLF files (*.SLF)|*.SLF|All files (*.*)|*.*";
                        }
                        else
                        {
                            ofdLCRLoader.Filter = "Language files (*.LNG)|*.LNG|Ticket files (*.TKT)|*.TKT|SLF files (*.SLF)|*.SLF|All files (*.*)|*.*";
                        }

                        result = ofdLCRLoader.ShowDialog();

                        if (result == DialogResult.OK)
                        {
                            dgwNewLoader.Rows[e.RowIndex].Cells[2].Value = ofdLCRLoader.FileName;

                            FileInfo fio = new FileInfo(ofdLCRLoader.FileName);

                            // The configuration file is rewritten on every successful pick, keyed
                            // by the grid row index.
                            _dstNewFlashFile.Tables[0].Rows[e.RowIndex]["Filename"] = fio.DirectoryName + "\\" + fio.Name;
                            fio = null;
                            _dstNewFlashFile.WriteXml(_strSaveFile);
                        }
                    }
                }
                else if (e.ColumnIndex == 1)
                {
                    // Changing a single row's check box clears Select All.
                    chkEnableAll.Checked = false;
                }
            }
            catch (Exception ex)
            {
                //
                // Log the errors.
                //
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: dgwNewLoader_CellContentClick");
            }
        }

        /// <summary>
        /// Commits a pending check box edit right away, so dgwNewLoader_CellValueChanged runs on
        /// the click instead of when the cell is left.
        /// </summary>
        private void dgwNewLoader_CurrentCellDirtyStateChanged(object sender, EventArgs e)
        {
            try
            {
                _log.Debug("START: dgwNewLoader_CurrentCellDirtyStateChanged");

                if (dgwNewLoader.IsCurrentCellDirty)
                {
                    dgwNewLoader.CommitEdit(DataGridViewDataErrorContexts.Commit);
                }
            }
            catch (Exception ex)
            {
                //
                // Log the errors.
                //
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: dgwNewLoader_CurrentCellDirtyStateChanged");
            }
        }

        /// <summary>
        /// Keeps a row in line with its check box. It enables or disables the Browse cell, greys
        /// the file name when unchecked, updates btnFlash, stores Enabled in the configuration and
        /// saves it. LoadFileConfiguration also calls it directly for each loaded row to set the
        /// initial state.
        /// </summary>
        private void dgwNewLoader_CellValueChanged(object sender, DataGridViewCellEventArgs e)
        {
            try
            {
                _log.Debug("START: dgwNewLoader_CellValueChanged");

                if ((e.ColumnIndex == 1) && (e.RowIndex > -1))
                {
                    // The cast relies on column 3 being the DataGridViewDisableButtonColumn added
                    // by the constructor.
                    DataGridViewDisableButtonCell cell = (DataGridViewDisableButtonCell)dgwNewLoader.Rows[e.RowIndex].Cells[3];

                    cell.Enabled = Convert.ToBoolean(dgwNewLoader.Rows[e.RowIndex].Cells[1].Value);

                    if (cell.Enabled == true)
                    {
                        btnFlash.Enabled = true;
                    }
                    else if ((!chkEnableFirmware.Checked) && (!chkEnableTicket.Checked) && (!GridEntrySelected()))
                    {
                        btnFlash.Enabled = false;
                    }

                    dgwNewLoader.Rows[e.RowIndex].Cells[2].ReadOnly = !(Convert.ToBoolean(dgwNewLoader.Rows[e.RowIndex].Cells[1].Value));

                    if (dgwNewLoader.Rows[e.RowIndex].Cells[2].ReadOnly == true)
                    {
                        ((DataGridViewTextBoxCell)dgwNewLoader.Rows[e.RowIndex].Cells[2]).Style.ForeColor = Color.Gray;
                    }
                    else
                    {
                        ((DataGridViewTextBoxCell)dgwNewLoader.Rows[e.RowIndex].Cells[2]).Style.ForeColor = Color.Black;
                    }

                    dgwNewLoader.Invalidate();

                    // Stores the Browse cell's new Enabled value, which equals the check box value
                    // just read.
                    _dstNewFlashFile.Tables[0].Rows[e.RowIndex]["Enabled"] = cell.Enabled;

                    _dstNewFlashFile.WriteXml(_strSaveFile);
                }
            }
            catch (Exception ex)
            {
                //
                // Log the errors.
                //
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: dgwNewLoader_CellValueChanged");
            }
        }
        #endregion

        ///////////////////////////////////////////////////////////////////////////////////////
        //                                     Events                                        //
        ///////////////////////////////////////////////////////////////////////////////////////
        #region Events
        //
        // Status Updated Event
        //
        public delegate void dlgStatus(string strStatusText, bool blnWaitCursor, bool blnUpdateStatusBar, bool blnError);
        /// <summary>
        /// Raised with the status text plus flags for wait cursor, status bar and error. Worker
        /// threads raise it too (FlashToLCR, FlashToLCRSLF, DeleteLCRSLF1), so a subscriber that
        /// touches controls must marshal to the UI thread. It is invoked without a null check, so a
        /// handler must be attached before any flash starts.
        /// </summary>
        public event dlgStatus UpdateStatus;

        //
        // Communication Failed Event
        //
        public delegate void dlgCommunicationFailed();
        /// <summary>
        /// Raised by ConnectToLCR when the ping cannot be completed or the reply is not recognised;
        /// like UpdateStatus it is invoked directly and needs a subscriber.
        /// </summary>
        public event dlgCommunicationFailed CommunicationFailed;
        #endregion

        ///////////////////////////////////////////////////////////////////////////////////////
        //                                  Public methods                                   //
        ///////////////////////////////////////////////////////////////////////////////////////
        #region Public Methods
        public void Activate()
        {
            // Called when the control is shown. It either hides the grid or reloads it from the
            // configuration file, rebuilding every row each time.
            try
            {
                _log.Debug("START: Activate");

                if (SystemFrameworkCS.clsVariablesCS._clsLCRComm.HideNewLoader)
                {
                    dgwNewLoader.Visible = false;
                }
                else
                {
                    dgwNewLoader.Visible = true;
                    LoadFileConfiguration();
                }
            }
            catch (Exception ex)
            {
                //
                // Log the errors.
                //
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: Activate");
            }
        }
        #endregion

        ///////////////////////////////////////////////////////////////////////////////////////
        //                                  Private methods                                  //
        ///////////////////////////////////////////////////////////////////////////////////////
        #region Private methods
        private void LoadFileConfiguration()
        {
            // Reads the configuration XML into _dstNewFlashFile and rebuilds the grid from table
            // 0, one row per entry with Name, Enabled and Filename. A missing file shows a message
            // and leaves the grid as it was.
            string strPath = "";
            string strEnabled = "";

            try
            {
                _log.Debug("START: LoadFileConfiguration");

                // The file is looked up beside the running assembly, not in the working directory.
                strPath = System.IO.Path.GetDirectoryName(Assembly.GetExecutingAssembly().Location);

                if (System.IO.File.Exists(strPath + @"\" + EZ_NEW_FLASH_FILE))
                {
                    _dstNewFlashFile = new DataSet();
                    _strSaveFile = strPath + @"\" + EZ_NEW_FLASH_FILE;
                    _dstNewFlashFile.ReadXml(_strSaveFile);
                }
                else
                {
                    _log.Error("New flash file configuration file does not exist.");
                    MessageBox.Show("New flash file configuration file does not exist.", "EZCommand");
                    return;
                }

                // Existing rows are cleared so each activation starts from the file's contents.
                dgwNewLoader.Rows.Clear();

                // The grid starts at 22 pixels and grows by 23 per row while it is at most 228.
                // Heights run 22, 45, ... 206, 229, so growth stops after nine rows and further
                // rows scroll.
                dgwNewLoader.Height = 22;

                foreach (DataRow row in _dstNewFlashFile.Tables[0].Rows)
                {
                    if (dgwNewLoader.Height <= 228)
                    {
                        dgwNewLoader.Height += 23;
                    }

                    // Enabled must read as True or False. Any other text throws in
                    // Convert.ToBoolean, and the catch ends loading with only the earlier rows
                    // shown.
                    strEnabled = row["Enabled"].ToString();

                    dgwNewLoader.Rows.Add(row["Name"].ToString(),
                                                                    Convert.ToBoolean(strEnabled),
                                                                    row["Filename"].ToString());

                    ((DataGridViewButtonCell)dgwNewLoader.Rows[dgwNewLoader.Rows.Count - 1].Cells[3]).Value = "...";

                    // Calling the value-changed handler directly applies the loaded check state to
                    // the Browse button and file name cell; it also rewrites the configuration
                    // file once per row.
                    DataGridViewCellEventArgs newEvent = new DataGridViewCellEventArgs(1, dgwNewLoader.Rows.Count - 1);
                    dgwNewLoader_CellValueChanged(dgwNewLoader, newEvent);
                }
            }
            catch (Exception ex)
            {
                //
                // Log the errors.
                //
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: LoadFileConfiguration");
            }
        }

        /// <summary>
        /// Loads an S19 or HEX file into a character image with the matching loader and returns
        /// that buffer. Any problem is logged, shown in a message box, and yields null. The loader
        /// is chosen only by whether the path ends in S19 or HEX, in any case.
        /// </summary>
        private char[] FileReader(string strFilename)
        {
            HexLoader.HexLoader         hxlFile = null;
            S19Loader.S19Loader         s19FlashFile = null;
            S19Loader.S19Loader.READ_FILE_RETURN_CODES s19Return = S19Loader.S19Loader.READ_FILE_RETURN_CODES.READ_FILE_RETURN_CODES_SUCCESS;
            HexLoader.HexLoader.READ_FILE_RETURN_CODES hexReturn = HexLoader.HexLoader.READ_FILE_RETURN_CODES.READ_FILE_RETURN_CODES_SUCCESS;

            try
            {
                _log.Debug("START: FileReader");

                //
                // Validate file structure.
                //
                if (!File.Exists(strFilename))
                {
                    _log.Info("FileReader: File specified to program (" + strFilename + ") does not exist.");
                    MessageBox.Show("Specified file " + strFilename +
                                    " does not exist, please verify file name and location.", "EZCommand");
                    return null;
                }

                if ((!strFilename.ToUpper().EndsWith("S19")) && (!strFilename.ToUpper().EndsWith("HEX")))
                {
                    _log.Info("FileReader: File specified to program (" + strFilename + ") is not a support type (S19 or HEX).");
                    MessageBox.Show("Specified file " + strFilename +
                                    " is not a support type (S19 or HEX), please verify file type.", "EZCommand");
                    return null;
                }

                //
                // Get constructed classes.
                //
                hxlFile = new HexLoader.HexLoader();
                s19FlashFile = new S19Loader.S19Loader();

                if (strFilename.ToUpper().EndsWith("S19"))
                {
                    //
                    // Read the S19 file.
                    //
                    s19Return = s19FlashFile.ReadS19File(strFilename, 0, 262144);

                    switch (s19Return)
                    {
                        case S19Loader.S19Loader.READ_FILE_RETURN_CODES.READ_FILE_RETURN_CODES_SUCCESS:
                            //
                            // File read.
                            //
                            _log.Info("FileReader: File specified to program (" + strFilename + ") successfully read.");
                            // Success returns the loader's buffer; every other code falls out of
                            // the switch to the null return at the end.
                            return(s19FlashFile.Buffer);
                        case S19Loader.S19Loader.READ_FILE_RETURN_CODES.READ_FILE_RETURN_CODES_FILE_DOES_NOT_EXIST:
                            //
                            // File doesn't exist.
                            //
                            _log.Info("FileReader: File specified to program (" + strFilename + ") does not exist.");
                            MessageBox.Show("Specified file " + strFilename + " does not exist.", "EZCommand");
                            break;
                        case S19Loader.S19Loader.READ_FILE_RETURN_CODES.READ_FILE_RETURN_CODES_FILE_OPEN_FAIL:
                            //
                            // File could not be opened.
                            //
                            _log.Info("FileReader: File specified to program (" + strFilename + ") could not be opened.");
                            MessageBox.Show("Specified file " + strFilename + " could not be opened.", "EZCommand");
                            break;
                        case S19Loader.S19Loader.READ_FILE_RETURN_CODES.READ_FILE_RETURN_CODES_FILE_NOT_BIG_ENOUGH:
                            //
                            // Potential address problem.
                            //
                            _log.Info("FileReader: File specified to program (" + strFilename + ") is too small to contain valid data.");
                            MessageBox.Show("Specified file " + strFilename + " is too small to contain valid data.", "EZCommand");
                            break;
                        case S19Loader.S19Loader.READ_FILE_RETURN_CODES.READ_FILE_RETURN_CODES_FILE_UNRECOGNIZED_DATA:
                            //
                            // File not valid.
                            //
                            _log.Info("FileReader: File specified to program (" + strFilename + ") contains unrecognized data.");
                            MessageBox.Show("Specified file " + strFilename + " contains unrecognized data.", "EZCommand");
                            break;
                        case S19Loader.S19Loader.READ_FILE_RETURN_CODES.READ_FILE_RETURN_CODES_FILE_READ_ERROR:
                            //
                            // File read error.
                            //
                            _log.Info("FileReader: File specified to program (" + strFilename + ") could not be read.");
                            MessageBox.Show("Specified file " + strFilename + " could not be read.", "EZCommand");
                            break;
                        case S19Loader.S19Loader.READ_FILE_RETURN_CODES.READ_FILE_RETURN_CODES_FILE_RECORD_ERROR:
                            //
                            // File record error.
                            //
                            _log.Info("FileReader: File specified to program (" + strFilename + ") contained invalid data at line number " +
                                                                                                                                s19FlashFile.Message + ".");
                            MessageBox.Show("Specified file " + strFilename + " contained invalid data at line number " + 
                                                                            s19FlashFile.Message + ".", "EZCommand");
                            break;
                        case S19Loader.S19Loader.READ_FILE_RETURN_CODES.READ_FILE_RETURN_CODES_FILE_INVALID_ADDRESS:
                            //
                            // File address error.
                            //
                            _log.Info("FileReader: File specified to program (" + strFilename + ") contained an invalid address at " +
                                                                                                                                s19FlashFile.Message + ".");
                            MessageBox.Show("Specified file " + strFilename + " contained an invalid address at " + s19FlashFile.Message + ".", "EZCommand");
                            break;
                        case S19Loader.S19Loader.READ_FILE_RETURN_CODES.READ_FILE_RETURN_CODES_FILE_CHECKSUM_ERROR:
                            //
                            // File checksum error.
                            //
                            _log.Info("FileReader: File specified to program (" + strFilename + ") contained an invalid checksum at line number " + s19FlashFile.Message + ".");
                            MessageBox.Show("Specified file " + strFilename + " contained an invalid checksum at line number " +
                                                                                                            s19FlashFile.Message + ".", "EZCommand");
                            break;
                        default:
                            //
                            // File read failed.
                            //
                            _log.Info("FileReader: File specified to program (" + strFilename + ") failed to be read successfully, check the log for more detail.");
                            MessageBox.Show("Specified file " + strFilename + " failed to be read successfully, check the log for " +
                                                                            "( more detail.", "EZCommand");
                            break;
                    }
                }
                else
                {
                    //
                    // Read the HEX file.
                    //
                    hexReturn = hxlFile.ReadHexFile(strFilename, 0, 262144);

                    switch (hexReturn)
                    {
                        case HexLoader.HexLoader.READ_FILE_RETURN_CODES.READ_FILE_RETURN_CODES_SUCCESS:
                            //
                            // File read.
                            //
                            _log.Info("FileReader: File specified to program (" + strFilename + ") successfully read.");
                            return (hxlFile.Buffer);
                        case HexLoader.HexLoader.READ_FILE_RETURN_CODES.READ_FILE_RETURN_CODES_FILE_DOES_NOT_EXIST:
                            //
                            // File doesn't exist.
                            //
                            _log.Info("FileReader: File specified to program (" + strFilename + ") does not exist.");
                            MessageBox.Show("Specified file " + strFilename + " does not exist.", "EZCommand");
                            break;
                        case HexLoader.HexLoader.READ_FILE_RETURN_CODES.READ_FILE_RETURN_CODES_FILE_OPEN_FAIL:
                            //
                            // File could not be opened.
                            //
                            _log.Info("FileReader: File specified to program (" + strFilename + ") could not be opened.");
                            MessageBox.Show("Specified file " + strFilename + " could not be opened.", "EZCommand");
                            break;
                        case HexLoader.HexLoader.READ_FILE_RETURN_CODES.READ_FILE_RETURN_CODES_FILE_NOT_BIG_ENOUGH:
                            //
                            // Potential address problem.
                            //
                            _log.Info("FileReader: File specified to program (" + strFilename + ") is too small to contain valid data.");
                            MessageBox.Show("Specified file " + strFilename + " is too small to contain valid data.", "EZCommand");
                            break;
                        case HexLoader.HexLoader.READ_FILE_RETURN_CODES.READ_FILE_RETURN_CODES_FILE_UNRECOGNIZED_DATA:
                            //
                            // File not valid.
                            //
                            _log.Info("FileReader: File specified to program (" + strFilename + ") contains unrecognized data.");
                            MessageBox.Show("Specified file " + strFilename + " contains unrecognized data.", "EZCommand");
                            break;
                        case HexLoader.HexLoader.READ_FILE_RETURN_CODES.READ_FILE_RETURN_CODES_FILE_READ_ERROR:
                            //
                            // File read error.
                            //
                            _log.Info("FileReader: File specified to program (" + strFilename + ") could not be read.");
                            MessageBox.Show("Specified file " + strFilename + " could not be read.", "EZCommand");
                            break;
                        case HexLoader.HexLoader.READ_FILE_RETURN_CODES.READ_FILE_RETURN_CODES_FILE_RECORD_ERROR:
                            //
                            // File record error.
                            //
                            _log.Info("FileReader: File specified to program (" + strFilename + ") contained invalid data at line number " + 
                                                                                                                                    hxlFile.Message + ".");
                            MessageBox.Show("Specified file " + strFilename + " contained invalid data at line number " +
                                                                            hxlFile.Message + ".", "EZCommand");
                            break;
                        case HexLoader.HexLoader.READ_FILE_RETURN_CODES.READ_FILE_RETURN_CODES_FILE_INVALID_ADDRESS:
                            //
                            // File address error.
                            //
                            _log.Info("FileReader: File specified to program (" + strFilename + ") contained an invalid address at line number " +
                                                                                                                                    hxlFile.Message + ".");
                            MessageBox.Show("Specified file " + strFilename + " contained an invalid address at line number " +
                                                                            hxlFile.Message + ".", "EZCommand");
                            break;
                        case HexLoader.HexLoader.READ_FILE_RETURN_CODES.READ_FILE_RETURN_CODES_FILE_CHECKSUM_ERROR:
                            //
                            // File checksum error.
                            //
                            _log.Info("FileReader: File specified to program (" + strFilename + ") contained an invalid checksum at line number " + 
                                                                                                                                        hxlFile.Message + ".");
                            MessageBox.Show("Specified file " + strFilename + " contained an invalid checksum at line number " +
                                                                            hxlFile.Message + ".", "EZCommand");
                            break;
                        default:
                            //
                            // File read failed.
                            //
                            _log.Info("FileReader: File specified to program (" + strFilename + ") failed to be read successfully, check the log for ( more detail.");
                            MessageBox.Show("Specified file " + strFilename + " failed to be read successfully, check the log for ( more detail.", "EZCommand");
                            break;
                    }
                }
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                //
                // Cleanup.
                //
                if (hxlFile != null)
                {
                    // Both loaders are created on every call and disposed here, whichever branch
                    // ran.
                    hxlFile.Dispose();
                    hxlFile = null;
                }

                if (s19FlashFile != null)
                {
                    s19FlashFile.Dispose();
                    s19FlashFile = null;
                }

                _log.Debug("END: FileReader");
            }

            return null;
        }

        /// <summary>
        /// Pings the bootloader and records the board type. A reply starting with PING_RESPONSE_1
        /// counts as out of sync: the sync bytes are sent and the method calls itself again,
        /// nesting once per such reply. A reply echoing PING_COMMAND sets _intBoardType and marks
        /// the link connected; a failed send or any other reply raises CommunicationFailed and
        /// returns false.
        /// </summary>
        private bool ConnectToLCR()
        {
            string strMessage = "";
            byte[] btyPingAttempt = null;

            try
            {
                _log.Debug("START: ConnectToLCR");

                UpdateStatus("Connecting to LCR, please wait...", true, false, false);

                //
                // Send the poll byte which should illicit a response in the form 7Fpp64uuuuvvvvwwwwxxxxww.
                //
                if (_clsBootloaderComm.BootloaderSend(Convert.ToChar(PING_COMMAND).ToString(), 2500, true, true, false) == false)
                {
                    _log.Info("Bootloader send failed", false);
                    UpdateStatus("Bootloader send failed", false, false, true);
                    return (false);
                }

                // Waits for the send to complete before reading SendStatus and Message; the
                // receive semaphore is released only after Message has been copied. FlashToLCR
                // follows the same order for every command.
                _clsBootloaderComm._smpLCRCommunicationSend.WaitOne();

                //
                // Check for errors.
                //
                if (_clsBootloaderComm.SendStatus != LCRComm.LCRBootloaderComm.SERIAL_SEND_STATUS.SS_SUCCESS)
                {
                    if (_clsBootloaderComm != null)
                    {
                        _clsBootloaderComm.SerialPortClose();
                    }
                    CommunicationFailed();
                    return (false);
                }
                else
                {
                    strMessage = _clsBootloaderComm.Message;
                }

                _clsBootloaderComm._smpLCRCommunicationReceive.Release();

                //
                // Check if the communication loader was not in sync.
                //
                if (strMessage[0] == Convert.ToChar(PING_RESPONSE_1))
                {
                    //
                    // Send SYNC bytes.
                    //
                    btyPingAttempt = new byte[5];
                    // Fixed sync sequence sent as is, followed by a 250 ms pause before pinging
                    // again.
                    btyPingAttempt[0] = 0xFE;
                    btyPingAttempt[1] = 0xDC;
                    btyPingAttempt[2] = 0xBA;
                    btyPingAttempt[3] = 0x98;
                    btyPingAttempt[4] = 0x76;
                    _clsBootloaderComm.SerialPortSend(btyPingAttempt, 0, false, false, false);
                    System.Threading.Thread.Sleep(250);

                    if (ConnectToLCR() == true)
                    {
                        return (true);
                    }
                    else
                    {
                        return (false);
                    }

                }

                //
                // Now send the message to determine the connected board type. The command form the 
                // message is 7Fpp64uuuuvvvvwwwwxxxxww where pp is the protocol version, u is unique pairing code,
                // v is the the protocol version that is supported, w is the firmware version of the loader, and
                // x is the firmware version of the application.
                //
                if (strMessage.Substring(0, 1) == Convert.ToChar(PING_COMMAND).ToString())
                {
                    // Third character of the reply. An unknown value still counts as connected,
                    // and FlashFirmware refuses it later.
                    _intBoardType = (BOARD_TYPE)strMessage[2];

                    switch (_intBoardType)
                    {
                        case BOARD_TYPE.BT_MAIN:
                            _log.Info("Connected to LCRII++ Main Board Bootloader", false);
                            UpdateStatus("LCRII++ Main BL", false, true, false);
                            UpdateStatus("Connected to LCRII++ Main Board Bootloader", false, false, false);
                            break;
                        case BOARD_TYPE.BT_DISPLAY:
                            _log.Info("Connected to LCRII++ Display Board Bootloader", false);
                            UpdateStatus("LCRII++ Display BL", false, true, false);
                            UpdateStatus("Connected to LCRII++ Display Board Bootloader", false, false, false);
                            break;
                        default:
                            break;
                    }
                }
                else
                {
                    UpdateStatus("Unrecognized response from the LCR", false, false, true);
                    CommunicationFailed();
                    return (false);
                }

                _blnConnected = true;

                UpdateStatus("Successfully connected to the LCR", false, false, false);

                return (true);
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: ConnectToLCR");
            }
            return (false);
        }
  
        /// <summary>
        /// Connects to the node given as decimal text through the shared comm object and succeeds
        /// only when a non-empty version string came back. Non-numeric text throws and returns
        /// false; values above 255 wrap in the byte cast, so "257" addresses node 1.
        /// </summary>
        public bool SerialTestConnect(string strNode)
        {
            try
            {
                _log.Debug("START: SerialTestConnect");

                if (SystemFrameworkCS.clsVariablesCS._clsLCRComm.LCRConnect((byte)int.Parse(strNode), true) == true)
                {
                    if (SystemFrameworkCS.clsVariablesCS._clsLCRComm.Version == "")
                    {
                        return false;
                    }

                    return true;
                }
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: SerialTestConnect");
            }

            return false;
        }
 
        /// <summary>
        /// True as soon as any grid row's check box (column 1) is set; an empty grid gives false.
        /// </summary>
        private bool GridEntrySelected()
        {
            try
            {
                _log.Debug("START: GridEntrySelected");

                foreach (DataGridViewRow row in dgwNewLoader.Rows)
                {
                    if (Convert.ToBoolean(row.Cells[1].Value))
                    {
                        return true;
                    }
                }
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: GridEntrySelected");
            }

            return false;
        }

        /// <summary>
        /// Refills the check boxes and file paths from stored settings, writing defaults (false or
        /// empty) for any value the store reports as "-1". Setting each Checked fires its handler,
        /// which saves the value again and enables the matching controls.
        /// </summary>
        private void RestoreSettings()
        {
            string strResult = "";
            string strPath = "";

            try
            {
                _log.Debug("START: RestoreSettings");

                //
                // Restore the flash firmware checked.
                //
                strResult = SystemFrameworkCS.clsFunctions.ReadPeristantSetting("EZCommand", "NewLoader", "FlashFirmwareChecked");
                if (strResult == "-1")
                {
                    _log.Debug("btnFlashBrowseFirmware_Click: Adding FlashFirmwareChecked setting");
                    strResult = "false";
                    SystemFrameworkCS.clsFunctions.SavePeristantSetting("EZCommand", "NewLoader", "FlashFirmwareChecked", false.ToString());
                }

                chkEnableFirmware.Checked = Convert.ToBoolean(strResult);
                //
                // Restore firmware path.
                //
                strPath = SystemFrameworkCS.clsFunctions.ReadPeristantSetting("EZCommand", "NewLoader", "FlashFirmwarePath");
                if (strPath == "-1")
                {
                    _log.Debug("btnFlashBrowseFirmware_Click: Adding FlashFirmwarePath setting");
                    strPath = "";
                    SystemFrameworkCS.clsFunctions.SavePeristantSetting("EZCommand", "NewLoader", "FlashFirmwarePath", "");
                }

                //
                // Restore the firmware file.
                //
                strResult = SystemFrameworkCS.clsFunctions.ReadPeristantSetting("EZCommand", "NewLoader", "FlashFirmwareFile");
                if (strResult == "-1")
                {
                    _log.Debug("btnFlashBrowseFirmware_Click: Adding FlashFirmware setting");
                    strResult = "";
                    SystemFrameworkCS.clsFunctions.SavePeristantSetting("EZCommand", "NewLoader", "FlashFirmwareFile", "");
                }
                // Stored folder and name are joined here. With an empty folder the bare name is
                // used, and with both empty the text box stays empty.
                if (strPath != "")
                {
                    strResult = strPath + "\\" + strResult;
                }
                txtFlashFirmware.Text = strResult;

                //
                // Restore the ticket checked.
                //
                strResult = SystemFrameworkCS.clsFunctions.ReadPeristantSetting("EZCommand", "NewLoader", "TicketFirmwareChecked");
                if (strResult == "-1")
                {
                    _log.Debug("btnFlashBrowseFirmware_Click: Adding TicketFirmwareChecked setting");
                    strResult = "false";
                    SystemFrameworkCS.clsFunctions.SavePeristantSetting("EZCommand", "NewLoader", "TicketFirmwareChecked", false.ToString());
                }

                chkEnableTicket.Checked = Convert.ToBoolean(strResult);

                //
                // Restore the ticket file path.
                //
                strPath = SystemFrameworkCS.clsFunctions.ReadPeristantSetting("EZCommand", "NewLoader", "TicketFirmwarePath");
                if (strPath == "-1")
                {
                    _log.Debug("btnFlashBrowseTicket_Click: Adding TicketFirmwarePath setting");
                    strPath = "";
                    SystemFrameworkCS.clsFunctions.SavePeristantSetting("EZCommand", "NewLoader", "TicketFirmwarePath", "");
                }

                //
                // Restore the ticket file.
                //
                strResult = SystemFrameworkCS.clsFunctions.ReadPeristantSetting("EZCommand", "NewLoader", "TicketFirmwareFile");
                if (strResult == "-1")
                {
                    _log.Debug("btnFlashBrowseFirmware_Click: Adding TicketFirmware setting");
                    strResult = "";
                    SystemFrameworkCS.clsFunctions.SavePeristantSetting("EZCommand", "NewLoader", "TicketFirmwareFile", "");
                }
                if (strPath != "")
                {
                    strResult = strPath + "\\" + strResult;
                }
                txtFlashTicket.Text = strResult;
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: RestoreSettings");
            }
        }
        #endregion

        ///////////////////////////////////////////////////////////////////////////////////////
        //                                   HEX conversion                                  //
        //                                   Section start                                   //
        ///////////////////////////////////////////////////////////////////////////////////////
        #region HEX conversion
        //
        // HEX conversion function.
        //
        private int GetLanguageStoreReturnAddress(int intHexAddress, char[] chrBuffer, char[] chrBuffer2)
        {
            // Returns the new address of the string at legacy address intHexAddress. The first
            // time, it copies the string into the output chrBuffer at _intLongLocation; afterwards
            // it reuses that copy. chrBuffer2 is the legacy image. 0 means failure, which no real
            // result can equal because copies start at LOCATION_NEW_LANGUAGE or above.
            int intNewAddress = 0;
            int intReturnedAddress = 0;
            int intCount = 0;

            try
            {
                _log.Debug("START: GetLanguageStoreReturnAddress");

                //
                // Calculate next language strings address.
                //
                intNewAddress = _intLongLocation;
                intReturnedAddress = _intLongLocation;

                // Pointers at or above the revision text lie outside the string area and are
                // refused.
                if (_blnSL200)
                {
                    if (intHexAddress >= LOCATION_LEGACY_LANGUAGE_REVISION)
                    {
                        return (0);
                    }
                }
                else
                {
                    if (intHexAddress >= LOCATION_LEGACY_600_LANGUAGE_REVISION)
                    {
                        return (0);
                    }
                }

                //
                // Check if this address string was already stored.
                //
                for (intCount = 1; intCount <= _intUsedHexAddressCount; intCount++)
                {
                    // Linear search of the pairs recorded so far. A legacy string referenced from
                    // several tables is stored once, and each table gets the same new address.
                    if (_intUsedHexAddresses[intCount - 1] == intHexAddress)
                    {
                        return (_intNewHexAddresses[intCount - 1]);
                    }
                }

                // Once MAX_STRINGS pairs are recorded, no new string can be added.
                if (_intUsedHexAddressCount >= MAX_STRINGS)
                {
                    MessageBox.Show("Too many strings", "EZCommand");
                    return (0);
                }

                // The pair is recorded at the current cursor before the copy starts.
                _intUsedHexAddresses[_intUsedHexAddressCount] = intHexAddress;
                _intNewHexAddresses[_intUsedHexAddressCount] = intNewAddress;
                _intUsedHexAddressCount++;

                // Copies bytes until a zero has been copied. The first test is true because
                // nothing has been copied yet; after that it checks the byte just written. For
                // "AB" plus a zero at 0xE000 with the cursor at 0x3BCE0, bytes go to
                // 0x3BCE0..0x3BCE2, the cursor becomes 0x3BCE3, and 0x3BCE0 is returned.
                while (intNewAddress == _intLongLocation || chrBuffer[intNewAddress - 1] != 0)
                {
                    //
                    // Copy next character.
                    //
                    chrBuffer[intNewAddress] = chrBuffer2[intHexAddress];
                    intHexAddress++;
                    intNewAddress++;
                    // The copy may not run past LOCATION_NEW_REVISION_MESSAGE.
                    if (intNewAddress > LOCATION_NEW_REVISION_MESSAGE)
                    {
                        MessageBox.Show("Overflow of language buffer during HEX conversion.", "EZCommand");
                        return (0);
                    }
                }

                _intLongLocation = intNewAddress;

                return (intReturnedAddress);
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: GetLanguageStoreReturnAddress");
            }
            return (0);
        }

        private int GetTicketStoreReturnAddress(int intHexAddress, char[] chrBuffer, char[] chrBuffer2)
        {
            // Same dedupe-and-copy as GetLanguageStoreReturnAddress, for the ticket area. Legacy
            // pointers at or above LOCATION_LEGACY_TICKET_NUMBER are refused, and copies may not
            // pass LOCATION_NEW_TICKET_REVISION. Both helpers use the same pair arrays, which
            // PerformHEXConversion resets at the start of each conversion.
            int intNewAddress = 0;
            int intReturnedAddress = 0;
            int intCount = 0;

            try
            {
                _log.Debug("START: GetTicketStoreReturnAddress");

                //
                // Calculate next ticket strings address.
                //
                intNewAddress = _intLongLocation;
                intReturnedAddress = _intLongLocation;

                if (intHexAddress >= LOCATION_LEGACY_TICKET_NUMBER)
                {
                    return (0);
                }

                //
                // Check if this address string was already stored.
                //
                for (intCount = 1; intCount <= _intUsedHexAddressCount; intCount++)
                {
                    if (_intUsedHexAddresses[intCount - 1] == intHexAddress)
                    {
                        return (_intNewHexAddresses[intCount - 1]);
                    }
                }

                if (_intUsedHexAddressCount >= MAX_STRINGS)
                {
                    MessageBox.Show("Too many strings", "EZCommand");
                    return (0);
                }

                _intUsedHexAddresses[_intUsedHexAddressCount] = intHexAddress;
                _intNewHexAddresses[_intUsedHexAddressCount] = intNewAddress;
                _intUsedHexAddressCount++;

                while (intNewAddress == _intLongLocation || chrBuffer[intNewAddress - 1] != 0)
                {
                    //
                    // Copy next character.
                    //
                    chrBuffer[intNewAddress] = chrBuffer2[intHexAddress];
                    intHexAddress++;
                    intNewAddress++;
                    if (intNewAddress > LOCATION_NEW_TICKET_REVISION)
                    {
                        MessageBox.Show("Overflow of ticket buffer during HEX conversion.", "EZCommand");
                        return (0);
                    }
                }

                _intLongLocation = intNewAddress;

                return (intReturnedAddress);
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: GetTicketStoreReturnAddress");
            }
            return (0);
        }

        private char[] PerformHEXConversion(int intTypeConversion, char[] chrBuffer)
        {
            // Builds a new image the same length as chrBuffer in which only one region is filled:
            // the string tables at 0x3B700..0x3DFFF for HEXCONV_LANGUAGE, or the ticket area at
            // 0x3E000..0x3FFFF for HEXCONV_TICKET. Legacy 2-byte pointers become 4-byte big-endian
            // addresses into the new image, and their strings are copied once each through the
            // store helpers. Any overflow or bad pointer shows a message and returns null.
            char[] chrHexFile = null;
            int intCount = 0;
            int intPointer1 = 0;
            int intPointer2 = 0;
            int intStartAddress = 0;
            int intEndAddress = 0;
            int intAddress = 0;
            int intNewAddress = 0;
            int intCount2 = 0;
            int intCount2Branch = 0;

            try
            {
                _log.Debug("START: PerformHEXConversion");

                // A new char array starts as all zeros; only the region converted below is
                // pre-filled with 0xFF.
                chrHexFile = new char[chrBuffer.Length];

                if (intTypeConversion == HEXCONV_LANGUAGE)
                {
                    //
                    // Preinitialize the output buffer.
                    //
                    for (intCount = LOCATION_NEW_MISCELLANEOUS_TEXT; intCount < LOCATION_NEW_ADDRESSES; intCount++)
                    {
                        // Fills 0x3B700 through 0x3DFFF with 0xFF, the value left in any table
                        // slot that is never written.
                        chrHexFile[intCount] = Convert.ToChar(255);
                    }

                    //
                    // Process the language file.
                    //
                    _intUsedHexAddressCount = 0;
                    // Strings are packed upward from LOCATION_NEW_LANGUAGE, after all the tables.
                    // The pair count starts empty so no mapping from an earlier conversion is
                    // reused.
                    _intLongLocation = LOCATION_NEW_LANGUAGE;

                    //
                    // Convert MiscellaneousText table.
                    //
                    intPointer1 = LOCATION_NEW_MISCELLANEOUS_TEXT;

                    if (_blnSL200)
                    {
                        intStartAddress = LOCATION_LEGACY_MISCELLANEOUS_TEXT;
                        intEndAddress = LOCATION_LEGACY_MENU_LABEL - 1;
                    }
                    else
                    {
                        intStartAddress = LOCATION_LEGACY_600_MISCELLANEOUS_TEXT;
                        intEndAddress = LOCATION_LEGACY_600_MENU_LABEL - 1;
                    }

                    // Legacy entries are 2-byte big-endian pointers. 0xFFFF marks an empty slot,
                    // which is skipped without using an output slot, so the new table is packed
                    // toward its start.
                    for (intCount = intStartAddress; intCount <= intEndAddress; intCount = intCount + 2)
                    {
                        intAddress = chrBuffer[intCount] * 256;
                        intAddress += chrBuffer[intCount + 1];
                        if (intAddress != 0xFFFF)
                        {
                            try
                            {
                                intNewAddress = GetLanguageStoreReturnAddress(intAddress, chrHexFile, chrBuffer);
                                if (intNewAddress == 0)
                                {
                                    return (null);
                                }
                                // Stores the new address as 4 bytes, most significant first:
                                // 0x3BCE0 becomes 00 03 BC E0.
                                chrHexFile[intPointer1 + 3] = (char)(intNewAddress % 256);
                                intNewAddress = intNewAddress / 256;
                                chrHexFile[intPointer1 + 2] = (char)(intNewAddress % 256);
                                intNewAddress = intNewAddress / 256;
                                chrHexFile[intPointer1 + 1] = (char)(intNewAddress % 256);
                                intNewAddress = intNewAddress / 256;
                                chrHexFile[intPointer1] = (char)(intNewAddress);
                                intPointer1 += 4;
                                // After the last of the 12 possible entries the pointer equals
                                // LOCATION_NEW_MENU_LABEL, which passes; only a thirteenth entry
                                // would trip this check.
                                if (intPointer1 > LOCATION_NEW_MENU_LABEL)
                                {
                                    MessageBox.Show("Overflow of MiscText table.", "EZCommand");
                                    return (null);
                                }
                            }
                            catch (Exception ex)
                            {
                                // An index outside either buffer ends up here and is reported as a
                                // bad pointer, showing the legacy value.
                                _log.ErrorException(ex.Message, ex);
                                MessageBox.Show("Bad pointer in MiscText table: " + String.Format("{0:X8}", intAddress), "EZCommand");
                                return (null);
                            }
                        }
                    }

                    //
                    // Convert MenuLabels table.
                    //
                    intPointer1 = LOCATION_NEW_MENU_LABEL;

                    if (_blnSL200)
                    {
                        intStartAddress = LOCATION_LEGACY_MENU_LABEL;
                        intEndAddress = LOCATION_LEGACY_FIELD_LABEL - 1;
                    }
                    else
                    {
                        intStartAddress = LOCATION_LEGACY_600_MENU_LABEL;
                        intEndAddress = LOCATION_LEGACY_600_FIELD_LABEL - 1;
                    }

                    // Menu labels: the same 2-byte to 4-byte conversion, 8 legacy pointers into
                    // 0x3B730..0x3B74F.
                    for (intCount = intStartAddress; intCount <= intEndAddress; intCount = intCount + 2)
                    {
                        intAddress = chrBuffer[intCount] * 256;
                        intAddress += chrBuffer[intCount + 1];
                        if (intAddress != 0xFFFF)
                        {
                            try
                            {
                                intNewAddress = GetLanguageStoreReturnAddress(intAddress, chrHexFile, chrBuffer);
                                if (intNewAddress == 0)
                                {
                                    return (null);
                                }
                                chrHexFile[intPointer1 + 3] = (char)(intNewAddress % 256);
                                intNewAddress = intNewAddress / 256;
                                chrHexFile[intPointer1 + 2] = (char)(intNewAddress % 256);
                                intNewAddress = intNewAddress / 256;
                                chrHexFile[intPointer1 + 1] = (char)(intNewAddress % 256);
                                intNewAddress = intNewAddress / 256;
                                chrHexFile[intPointer1] = (char)(intNewAddress);
                                intPointer1 += 4;
                                if (intPointer1 > LOCATION_NEW_FIELD_LABEL)
                                {
                                    MessageBox.Show("Overflow of MenuLabel table.", "EZCommand");
                                    return (null);
                                }
                            }
                            catch (Exception ex)
                            {
                                _log.ErrorException(ex.Message, ex);
                                MessageBox.Show("Bad pointer in MenuLabel table: " + String.Format("{0:X8}", intAddress), "EZCommand");
                                return (null);
                            }
                        }
                    }

                    //
                    // Convert FieldLabels table.
                    //
                    intPointer1 = LOCATION_NEW_FIELD_LABEL;

                    if (_blnSL200)
                    {
                        intStartAddress = LOCATION_LEGACY_FIELD_LABEL;
                        intEndAddress = LOCATION_LEGACY_LIST_HEAD - 1;
                    }
                    else
                    {
                        intStartAddress = LOCATION_LEGACY_600_FIELD_LABEL;
                        intEndAddress = LOCATION_LEGACY_600_LIST_HEAD - 1;
                    }

                    // Field labels: 100 legacy pointers into 0x3B750..0x3B8DF, the last entry
                    // ending exactly at LOCATION_NEW_LIST_HEAD.
                    for (intCount = intStartAddress; intCount <= intEndAddress; intCount = intCount + 2)
                    {
                        intAddress = chrBuffer[intCount] * 256;
                        intAddress += chrBuffer[intCount + 1];
                        if (intAddress != 0xFFFF)
                        {
                            try
                            {
                                intNewAddress = GetLanguageStoreReturnAddress(intAddress, chrHexFile, chrBuffer);
                                if (intNewAddress == 0)
                                {
                                    return (null);
                                }
                                chrHexFile[intPointer1 + 3] = (char)(intNewAddress % 256);
                                intNewAddress = intNewAddress / 256;
                                chrHexFile[intPointer1 + 2] = (char)(intNewAddress % 256);
                                intNewAddress = intNewAddress / 256;
                                chrHexFile[intPointer1 + 1] = (char)(intNewAddress % 256);
                                intNewAddress = intNewAddress / 256;
                                chrHexFile[intPointer1] = (char)(intNewAddress);
                                intPointer1 += 4;
                                if (intPointer1 > LOCATION_NEW_LIST_HEAD)
                                {
                                    MessageBox.Show("Overflow of FieldLabel table.", "EZCommand");
                                    return (null);
                                }
                            }
                            catch (Exception ex)
                            {
                                _log.ErrorException(ex.Message, ex);
                                MessageBox.Show("Bad pointer in FieldLabel table: " + String.Format("{0:X8}", intAddress), "EZCommand");
                                return (null);
                            }
                        }
                    }

                    //
                    // Convert ListHead and ListTable.
                    //
                    intPointer1 = LOCATION_NEW_LIST_HEAD;

                    // With _blnSL200 set, the list table begins with LIST_LEGACY_DUMMY_ENTRIES
                    // placeholders of five '0' characters, so the converted lists start 200 bytes
                    // in, at 0x3B9A8.
                    if (_blnSL200)
                    {
                        //
                        // Add dummy values for static lists in SL200 tare file that don't exist in 
                        // SL700 list table.
                        //
                        for (intCount2 = 1; intCount2 <= LIST_LEGACY_DUMMY_ENTRIES; intCount2++)
                        {
                            chrHexFile[intPointer1] = '0';
                            chrHexFile[intPointer1 + 1] = '0';
                            chrHexFile[intPointer1 + 2] = '0';
                            chrHexFile[intPointer1 + 3] = '0';
                            chrHexFile[intPointer1 + 4] = '0';
                            intPointer1 = intPointer1 + 5;
                        }

                        intStartAddress = LOCATION_LEGACY_LIST_HEAD;
                        intEndAddress = LOCATION_LEGACY_LANGUAGE - 1;
                    }
                    else
                    {
                        intStartAddress = LOCATION_LEGACY_600_LIST_HEAD;
                        intEndAddress = LOCATION_LEGACY_600_LANGUAGE - 1;
                    }

                    // Each legacy list entry is 3 bytes: a 2-byte pointer to a run of 2-byte
                    // string pointers, and a 1-byte count of them.
                    for (intCount = intStartAddress; intCount <= intEndAddress; intCount = intCount + 3)
                    {
                        intAddress = chrBuffer[intCount] * 256;
                        intAddress += chrBuffer[intCount + 1];
                        intCount2Branch = chrBuffer[intCount + 2];
                        if (intAddress != 0xFFFF)
                        {
                            try
                            {
                                intPointer2 = intAddress;

                                // The list pointer itself must lie below the revision text.
                                if (_blnSL200)
                                {
                                    if (intPointer2 >= LOCATION_LEGACY_LANGUAGE_REVISION)
                                    {
                                        MessageBox.Show("Bad pointer in List table: " + String.Format("{0:X8}", intAddress));
                                        return (null);
                                    }
                                }
                                else
                                {
                                    if (intPointer2 >= LOCATION_LEGACY_600_LANGUAGE_REVISION)
                                    {
                                        MessageBox.Show("Bad pointer in List table: " + String.Format("{0:X8}", intAddress));
                                        return (null);
                                    }
                                }

                                // The new entry points at the current cursor, where this list's
                                // block of string addresses will go, and keeps the count as its
                                // fifth byte. intStartAddress is reused as the write position here
                                // because the loop has already taken its bounds.
                                intStartAddress = _intLongLocation;
                                chrHexFile[intPointer1 + 3] = (char)(intStartAddress % 256);
                                intStartAddress = intStartAddress / 256;
                                chrHexFile[intPointer1 + 2] = (char)(intStartAddress % 256);
                                intStartAddress = intStartAddress / 256;
                                chrHexFile[intPointer1 + 1] = (char)(intStartAddress % 256);
                                intStartAddress = intStartAddress / 256;
                                chrHexFile[intPointer1] = (char)(intStartAddress);
                                intStartAddress = _intLongLocation;
                                chrHexFile[intPointer1 + 4] = (char)intCount2Branch;
                                intPointer1 += 5;
                                // Five bytes per entry; passing LOCATION_NEW_LANGUAGE means the
                                // table has outgrown its 1024 bytes.
                                if (intPointer1 > LOCATION_NEW_LANGUAGE)
                                {
                                    MessageBox.Show("Overflow of List table.", "EZCommand");
                                    return (null);
                                }
                                // The cursor moves past the reserved block (count × 5 bytes)
                                // before any string of the list is copied, so the strings land
                                // after the block instead of inside it. A list of 3 with the
                                // cursor at 0x3BCE0 moves it to 0x3BCEF, where its first new
                                // string goes.
                                _intLongLocation += intCount2Branch * 5;
                                if (_intLongLocation > LOCATION_NEW_REVISION_MESSAGE)
                                {
                                    MessageBox.Show("Overflow of List table.", "EZCommand");
                                    return (null);
                                }
                                // Each legacy string pointer in the list is converted and written
                                // as 4 bytes into the block reserved above.
                                for (intCount2 = 0; intCount2 < intCount2Branch; intCount2++)
                                {
                                    intAddress = chrBuffer[intPointer2] * 256;
                                    intAddress += chrBuffer[intPointer2 + 1];
                                    intPointer2 += 2;
                                    intNewAddress = GetLanguageStoreReturnAddress(intAddress, chrHexFile, chrBuffer);
                                    if (intNewAddress == 0)
                                    {
                                        return (null);
                                    }
                                    chrHexFile[intStartAddress + 3] = (char)(intNewAddress % 256);
                                    intNewAddress = intNewAddress / 256;
                                    chrHexFile[intStartAddress + 2] = (char)(intNewAddress % 256);
                                    intNewAddress = intNewAddress / 256;
                                    chrHexFile[intStartAddress + 1] = (char)(intNewAddress % 256);
                                    intNewAddress = intNewAddress / 256;
                                    chrHexFile[intStartAddress] = (char)(intNewAddress);
                                    intStartAddress += 4;
                                }
                            }
                            catch (Exception ex)
                            {
                                _log.ErrorException(ex.Message, ex);
                                MessageBox.Show("Bad pointer in List table: " + String.Format("{0:X8}", intAddress), "EZCommand");
                                return (null);
                            }
                        }
                    }

                    //
                    // Convert Revision Message.
                    //
                    if (_blnSL200)
                    {
                        // The revision text is 11 bytes (start through start + 10), copied
                        // unchanged to LOCATION_NEW_REVISION_MESSAGE.
                        intStartAddress = LOCATION_LEGACY_LANGUAGE_REVISION;
                        intEndAddress = LOCATION_LEGACY_LANGUAGE_REVISION + 10;
                    }
                    else
                    {
                        intStartAddress = LOCATION_LEGACY_600_LANGUAGE_REVISION;
                        intEndAddress = LOCATION_LEGACY_600_LANGUAGE_REVISION + 10;
                    }

                    intPointer1 = LOCATION_NEW_REVISION_MESSAGE;
                    for (intCount = intStartAddress; intCount <= intEndAddress; intCount++)
                    {
                        chrHexFile[intPointer1] = chrBuffer[intCount];
                        intPointer1++;
                    }
                }
                else if (intTypeConversion == HEXCONV_TICKET)
                {
                    //
                    // Preinitialize the output buffer.
                    //
                    for (intCount = LOCATION_NEW_ADDRESSES; intCount <= LOCATION_NEW_TICKET_ADDRESSES; intCount++)
                    {
                        // Fills the whole ticket area 0x3E000..0x3FFFF, 8192 bytes, with 0xFF.
                        chrHexFile[intCount] = Convert.ToChar(255);
                    }

                    //
                    // Process the address list.
                    //
                    _intUsedHexAddressCount = 0;
                    // Ticket data is packed upward from LOCATION_NEW_LABELS; the four 4-byte table
                    // pointers go at LOCATION_NEW_ADDRESSES.
                    _intLongLocation = LOCATION_NEW_LABELS;

                    intPointer1 = LOCATION_NEW_ADDRESSES;
                    intCount2 = 0;

                    // Steps through the legacy pointers two bytes at a time, giving passes 0 to 4;
                    // each pass reads its own pointer as start and the next one as end. Passes 0
                    // to 3 each convert one table and record its new start address; pass 4 matches
                    // no case and does nothing.
                    for (intCount = LOCATION_LEGACY_ADDRESSES; intCount <= LOCATION_LEGACY_PRINT_HEADER; intCount2++, intCount = intCount + 2)
                    {
                        intStartAddress = chrBuffer[intCount] * 256;
                        intStartAddress += chrBuffer[intCount + 1];
                        intEndAddress = chrBuffer[intCount + 2] * 256;
                        intEndAddress += chrBuffer[intCount + 3];

                        switch (intCount2)
                        {
                            case 0:
                                //
                                // Convert PrintLabelTable.
                                //
                                intPointer2 = _intLongLocation;
                                // Writes this table's new start as a 4-byte big-endian pointer in
                                // the address table, then resets intPointer2 to that start for
                                // writing the table itself.
                                chrHexFile[intPointer1 + 3] = (char)(intPointer2 % 256);
                                intPointer2 = intPointer2 / 256;
                                chrHexFile[intPointer1 + 2] = (char)(intPointer2 % 256);
                                intPointer2 = intPointer2 / 256;
                                chrHexFile[intPointer1 + 1] = (char)(intPointer2 % 256);
                                intPointer2 = intPointer2 / 256;
                                chrHexFile[intPointer1] = (char)(intPointer2 % 256);
                                intPointer2 = _intLongLocation;
                                intPointer1 += 4;
                                // Four pointers fill 0x3E000..0x3E00F exactly; a fifth would pass
                                // LOCATION_NEW_PRINT_HEADER.
                                if (intPointer1 > LOCATION_NEW_PRINT_HEADER)
                                {
                                    MessageBox.Show("Overflow of addr table in ticket file.", "EZCommand");
                                    return (null);
                                }

                                // The legacy print label table holds (end − start) / 2 pointers,
                                // and each becomes 4 bytes, so twice the byte span is reserved.
                                // Start 0xF809 and end 0xF829 give 16 pointers and reserve 64
                                // bytes.
                                _intLongLocation += (intEndAddress - intStartAddress) * 2;
                                if (_intLongLocation > LOCATION_NEW_TICKET_NUMBER)
                                {
                                    MessageBox.Show("Overflow of print label table.", "EZCommand");
                                    return (null);
                                }

                                try
                                {
                                    // Each label string is copied through
                                    // GetTicketStoreReturnAddress. The cursor has already moved
                                    // past the reserved table, so the strings land after it.
                                    for (intCount2Branch = intStartAddress; intCount2Branch < intEndAddress; intCount2Branch += 2)
                                    {
                                        intAddress = chrBuffer[intCount2Branch] * 256;
                                        intAddress += chrBuffer[intCount2Branch + 1];
                                        intNewAddress = GetTicketStoreReturnAddress(intAddress, chrHexFile, chrBuffer);
                                        if (intNewAddress == 0)
                                        {
                                            return (null);
                                        }
                                        chrHexFile[intPointer2 + 3] = (char)(intNewAddress % 256);
                                        intNewAddress = intNewAddress / 256;
                                        chrHexFile[intPointer2 + 2] = (char)(intNewAddress % 256);
                                        intNewAddress = intNewAddress / 256;
                                        chrHexFile[intPointer2 + 1] = (char)(intNewAddress % 256);
                                        intNewAddress = intNewAddress / 256;
                                        chrHexFile[intPointer2] = (char)(intNewAddress % 256);
                                        intPointer2 += 4;
                                    }
                                }
                                catch (Exception ex)
                                {
                                    _log.ErrorException(ex.Message, ex);
                                    MessageBox.Show("Bad pointer in ticket file print label table: " + String.Format("{0:X8}", intAddress),
                                                    "EZCommand");
                                    return (null);
                                }
                                break;

                            case 1:
                                //
                                // Convert Delivery Cert Table.
                                //
                                intPointer2 = _intLongLocation;
                                chrHexFile[intPointer1 + 3] = (char)(intPointer2 % 256);
                                intPointer2 = intPointer2 / 256;
                                chrHexFile[intPointer1 + 2] = (char)(intPointer2 % 256);
                                intPointer2 = intPointer2 / 256;
                                chrHexFile[intPointer1 + 1] = (char)(intPointer2 % 256);
                                intPointer2 = intPointer2 / 256;
                                chrHexFile[intPointer1] = (char)(intPointer2);
                                intPointer2 = _intLongLocation;
                                intPointer1 += 4;
                                if (intPointer1 > LOCATION_NEW_PRINT_HEADER)
                                {
                                    MessageBox.Show("Overflow of addr table in ticket file.", "EZCommand");
                                    return (null);
                                }

                                // The delivery table is copied byte for byte, from its start
                                // through its end pointer inclusive, to the position held in
                                // intPointer2.
                                _intLongLocation += intEndAddress - intStartAddress;
                                if (_intLongLocation > LOCATION_NEW_TICKET_NUMBER)
                                {
                                    MessageBox.Show("Overflow of delivery ticket table.", "EZCommand");
                                    return (null);
                                }

                                for (intCount2Branch = intStartAddress; intCount2Branch <= intEndAddress; intCount2Branch++)
                                {
                                    chrHexFile[intPointer2 + (intCount2Branch - intStartAddress)] = chrBuffer[intCount2Branch];
                                }
                                break;
    
                            case 2:
                                //
                                // Convert Shift Table.
                                //
                                intPointer2 = _intLongLocation;
                                chrHexFile[intPointer1 + 3] = (char)(intPointer2 % 256);
                                intPointer2 = intPointer2 / 256;
                                chrHexFile[intPointer1 + 2] = (char)(intPointer2 % 256);
                                intPointer2 = intPointer2 / 256;
                                chrHexFile[intPointer1 + 1] = (char)(intPointer2 % 256);
                                intPointer2 = intPointer2 / 256;
                                chrHexFile[intPointer1] = (char)(intPointer2);
                                intPointer2 = _intLongLocation;
                                intPointer1 += 4;
                                if (intPointer1 > LOCATION_NEW_PRINT_HEADER)
                                {
                                    MessageBox.Show("Overflow of addr table in ticket file.", "EZCommand");
                                    return (null);
                                }

                                // Shift table: the same raw copy as the delivery table.
                                _intLongLocation += intEndAddress - intStartAddress;
                                if (_intLongLocation > LOCATION_NEW_TICKET_NUMBER)
                                {
                                    MessageBox.Show("Overflow of shift table.", "EZCommand");
                                    return (null);
                                }

                                for (intCount2Branch = intStartAddress; intCount2Branch <= intEndAddress; intCount2Branch++)
                                {
                                    chrHexFile[intPointer2 + (intCount2Branch - intStartAddress)] = chrBuffer[intCount2Branch];
                                }
                                break;

                            case 3:
                                //
                                // Convert DiagMsg Table.
                                //
                                intPointer2 = _intLongLocation;
                                chrHexFile[intPointer1 + 3] = (char)(intPointer2 % 256);
                                intPointer2 = intPointer2 / 256;
                                chrHexFile[intPointer1 + 2] = (char)(intPointer2 % 256);
                                intPointer2 = intPointer2 / 256;
                                chrHexFile[intPointer1 + 1] = (char)(intPointer2 % 256);
                                intPointer2 = intPointer2 / 256;
                                chrHexFile[intPointer1] = (char)(intPointer2);
                                intPointer2 = _intLongLocation;
                                intPointer1 += 4;
                                if (intPointer1 > LOCATION_NEW_PRINT_HEADER)
                                {
                                    MessageBox.Show("Overflow of addr table in ticket file.", "EZCommand");
                                    return (null);
                                }

                                // The diag table has no end pointer. 3-byte records are copied
                                // until one reads 0xFF 0xFF 0xFF or the read position passes
                                // LOCATION_LEGACY_TICKET_NUMBER, and the cursor advances 3 bytes
                                // per record.
                                for (intCount2Branch = intStartAddress;
                                     intCount2Branch <= LOCATION_LEGACY_TICKET_NUMBER;
                                     intCount2Branch = intCount2Branch + 3)
                                {
                                    if (chrBuffer[intCount2Branch] == 255 &&
                                        chrBuffer[intCount2Branch + 1] == 255 &&
                                        chrBuffer[intCount2Branch + 2] == 255)
                                    {
                                        break;
                                    }

                                    chrHexFile[intPointer2] = chrBuffer[intCount2Branch];
                                    chrHexFile[intPointer2 + 1] = chrBuffer[intCount2Branch + 1];
                                    chrHexFile[intPointer2 + 2] = chrBuffer[intCount2Branch + 2];
                                    _intLongLocation += 3;
                                    intPointer2 += 3;
                                    if (_intLongLocation > LOCATION_NEW_TICKET_NUMBER)
                                    {
                                        MessageBox.Show("Overflow of diag ticket table.", "EZCommand");
                                        return (null);
                                    }
                                }
                                break;
                        }
                    }

                    //
                    // Copy new address.
                    //
                    chrHexFile[LOCATION_NEW_PRINT_HEADER] = chrBuffer[LOCATION_LEGACY_PRINT_HEADER];


                    //
                    // Copy the ticket number through ticket addresses block.
                    //
                    for (intCount2 = LOCATION_NEW_TICKET_NUMBER; intCount2 <= LOCATION_NEW_TICKET_ADDRESSES; intCount2++)
                    {
                        // New index minus LOCATION_NEW_TICKET_NUMBER plus
                        // LOCATION_LEGACY_TICKET_NUMBER maps 0x3FF70..0x3FFFF onto 0xFF6E..0xFFFD:
                        // 144 bytes copied with their spacing intact.
                        chrHexFile[intCount2] = chrBuffer[intCount2 - LOCATION_NEW_TICKET_NUMBER + LOCATION_LEGACY_TICKET_NUMBER];
                    }
                }

                return (chrHexFile);
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: PerformHEXConversion");
            }
            return (null);
        }
        #endregion

        ///////////////////////////////////////////////////////////////////////////////////////
        //                                   HEX conversion                                  //
        //                                     Section end                                   //
        ///////////////////////////////////////////////////////////////////////////////////////
        #region HEX conversion
        //
        // Flash related functions.
        //
        private bool FlashFirmware()
        {
            // Programs a firmware image through the bootloader. It pings to learn the board, reads
            // the file, checks that the board's text appears in the image, reads the image's end
            // address, and writes a CRC over the application. It then runs FlashToLCR on a worker
            // thread behind a modal progress form and returns _blnFlashSuccess as that thread left
            // it.
            char[] chrHexFile = null;
            int intBlockNumber = 0;
            int intStartAddress = 0;
            int intEndAddress = 0;
            int intEraseAddress = 0;
            int intCount = 0;
            Crc32Calculator.DWORD dwCRC32 = new Crc32Calculator.DWORD();
            PROGRAM_STATE intProgramState = PROGRAM_STATE.PS_ERASE;
            string strApplicationText = "";
            Crc32Calculator clsCRC32 = null;

            try
            {
                _log.Debug("START: FlashFirmware");

                // Firmware always pings first, even after an earlier connected run, so
                // _intBoardType is current.
                if (ConnectToLCR() == false)
                {
                    _log.Info("btnFlash_Click: Could not connect to an LCR to program");
                    UpdateStatus("No LCR Connected", false, true, true);
                    MessageBox.Show("Could not connect to an LCR to program.  Please make sure cables are connected, connections " +
                                    "are secure and unit is in calibration mode.", "EZCommand");
                    return (false);
                }

                // Any progress form or worker thread left from an earlier run is discarded before
                // a new one starts.
                if (_frmProgress != null)
                {
                    _frmProgress.Dispose();
                    _frmProgress = null;
                }

                if (_thdFlash != null)
                {
                    _thdFlash.Abort();
                    _log.Debug("Flash thread join 3");
                    _thdFlash = null;
                }
                
                //
                // Start the process now that the LCR is connected.
                //
                _blnFlashSuccess = false;
                UpdateStatus("Reading firmware file...", true, false, false);

                //
                // Read the file the user wants to use.
                //
                chrHexFile = FileReader(txtFlashFirmware.Text);
                if (chrHexFile != null)
                {
                    switch (_intBoardType)
                    {
                        case BOARD_TYPE.BT_MAIN:
                            strApplicationText = "LCRII++ MAIN BOARD";
                            break;
                        case BOARD_TYPE.BT_DISPLAY:
                            strApplicationText = "LCRII++ DISPLAY BOARD";
                            break;
                        default:
                            _log.Info("Invalid board type");
                            MessageBox.Show("Invalid board type", "EZCommand");
                            return (false);
                    }

                    //
                    // Verify this is the correct card.
                    //
                    if ((_intBoardType == BOARD_TYPE.BT_MAIN) || (_intBoardType == BOARD_TYPE.BT_DISPLAY))
                    {
                        // The board text must match character by character starting at 0x22D8
                        // (0x22D7 + 1 + index); a single mismatch refuses the file.
                        for (intCount = 0; intCount < strApplicationText.Length; intCount++)
                        {
                            if (chrHexFile[0x22D7 + intCount + 1] != Convert.ToChar(strApplicationText.Substring(intCount, 1)))
                            {
                                _log.Info("Error: This is not the proper firmware file for the " + strApplicationText);
                                MessageBox.Show("Error: This is not the proper firmware file for the " + strApplicationText, "EZCommand");
                                return (false);
                            }
                        }

                        // The end address is the four bytes at 0x2004..0x2007, most significant
                        // first; bytes 00 03 FF FF give 262143.
                        intEndAddress = chrHexFile[0x2004];
                    }

                    intEndAddress = intEndAddress * 256;
                    intEndAddress += chrHexFile[0x2005];
                    intEndAddress = intEndAddress * 256;
                    intEndAddress += chrHexFile[0x2006];
                    intEndAddress = intEndAddress * 256;
                    intEndAddress += chrHexFile[0x2007];
                    // An end past 262144 would run beyond the image the loaders produce.
                    if (intEndAddress > 262144)
                    {
                        _log.Info("Specified S19 file is larger than 256k.");
                        MessageBox.Show("Specified S19 file is larger than 256k.", "EZCommand");
                        return (false);
                    }

                    //
                    // Now calculate the CRC.
                    //
                    UpdateStatus("Calculating CRC...", true, false, false);

                    //
                    // Calculate the CRC for the application.
                    //
                    dwCRC32 = new Crc32Calculator.DWORD();
                    clsCRC32 = new Crc32Calculator();
                    dwCRC32 = clsCRC32.Init_CRC32(dwCRC32);
                    // The CRC runs from 0x2004 up to the end address and is stored in the four
                    // bytes at 0x2000..0x2003 in byte0..byte3 order, so the programmed image
                    // carries its own check value.
                    dwCRC32 = clsCRC32.CALCC32(dwCRC32, chrHexFile, 0x2004, intEndAddress);

                    chrHexFile[0x2000] = Convert.ToChar(dwCRC32.byte0);
                    chrHexFile[0x2001] = Convert.ToChar(dwCRC32.byte1);
                    chrHexFile[0x2002] = Convert.ToChar(dwCRC32.byte2);
                    chrHexFile[0x2003] = Convert.ToChar(dwCRC32.byte3);

                    //
                    // Now start the serial transfer.
                    //
                    intStartAddress = 0x2000;
                    // Programming covers 0x2000 through end − 1 inclusive, starting with a single
                    // full erase (PS_ERASE).
                    intEndAddress = intEndAddress - 1;
                    intProgramState = PROGRAM_STATE.PS_ERASE;

                    // Progress steps are counted per BLOCK_SIZE block. An end address read as
                    // 0x3FFFF leaves 0x3FFFE here and gives (262142 − 8192) / 24576 = 10 steps.
                    intBlockNumber = (intEndAddress - intStartAddress) / BLOCK_SIZE;
                    _frmProgress = new SystemFrameworkCS.frmProgress(this, "EZCommand",
                                                                                                     "Programming Firmware File",
                                                                                                     "Progress...", intBlockNumber, true);

                    _frmProgress.EventUserCancel += new SystemFrameworkCS.frmProgress.dlgEventUserCancel(_frmProgress_EventUserCancel);

                    lock (_frmProgress)
                    {
                        _thdFlash = new Thread(this.FlashToLCR);
                        _thdFlash.IsBackground = true;
                        // FlashToLCR unpacks this array by position (image, erase address, start,
                        // end, state), so the order here must match.
                        _thdFlash.Start(new Object[] { chrHexFile, intEraseAddress, intStartAddress, intEndAddress, intProgramState });
                    }

                    // ShowDialog blocks the UI thread while the worker runs. After it returns, the
                    // worker thread is aborted in case it is still running, and the flag it set is
                    // returned.
                    _frmProgress.ShowDialog(this);

                    _frmProgress.EventUserCancel -= new SystemFrameworkCS.frmProgress.dlgEventUserCancel(_frmProgress_EventUserCancel);
                    _frmProgress.Dispose();
                    _frmProgress = null;

                    Application.DoEvents();

                    _thdFlash.Abort();
                    _log.Debug("Flash thread join 4");
                    _thdFlash = null;
                }

                return (_blnFlashSuccess);
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: FlashFirmware");
            }

            return (false);
        }

        private bool FlashTicket()
        {
            // Programs the ticket area. It converts the HEX image with
            // PerformHEXConversion(HEXCONV_TICKET) and sends 0x3E000..0x3FFFF, erasing it sector
            // by sector first (PS_ERASE_PARTIAL). It reuses the connection from FlashFirmware when
            // _blnConnected is set.
            char[] chrHexFile = null;
            int intBlockNumber = 0;
            int intStartAddress = 0;
            int intEndAddress = 0;
            int intEraseAddress = 0;
            PROGRAM_STATE intProgramState = PROGRAM_STATE.PS_ERASE;

            try
            {
                _log.Debug("START: FlashTicket");

                if (_blnConnected == false)
                {
                    if (ConnectToLCR() == false)
                    {
                        _log.Info("FlashTicket: Could not connect to an LCR to program");
                        UpdateStatus("No LCR Connected", false, true, true);
                        MessageBox.Show("Could not connect to an LCR to program.  Please make sure cables are connected, connections " +
                                        "are secure and unit is in calibration mode.", "EZCommand");
                        return (false);
                    }
                }


                if (_frmProgress != null)
                {
                    _frmProgress.Dispose();
                    _frmProgress = null;
                }

                if (_thdFlash != null)
                {
                    _thdFlash.Abort();
                    _log.Debug("Flash thread join 5");
                    _thdFlash = null;
                }

                //
                // Start the process now that the LCR is connected.
                //
                _blnFlashSuccess = false;
                UpdateStatus("Reading ticket file...", true, false, false);

                //
                // Read the file the user wants to use.
                //
                chrHexFile = FileReader(txtFlashTicket.Text);
                if (chrHexFile != null)
                {
                    chrHexFile = PerformHEXConversion(HEXCONV_TICKET, chrHexFile);
                    if (chrHexFile == null)
                    {
                        return (false);
                    }

                    //
                    // Now start the serial transfer.
                    //
                    intEndAddress = 262144;
                    // Erase and programming both begin at LOCATION_NEW_ADDRESSES and end at
                    // 262143, the last byte of the image.
                    intStartAddress = LOCATION_NEW_ADDRESSES;
                    intEraseAddress = intStartAddress;
                    intProgramState = PROGRAM_STATE.PS_ERASE_PARTIAL;
                    intEndAddress--;

                    // (262143 − 253952) / 2048 gives 3 progress steps, while the worker erases
                    // four sectors (0x3E000, 0x3E800, 0x3F000, 0x3F800) and then sends the 8192
                    // bytes as one program block unless all of them are 0xFF.
                    intBlockNumber = (intEndAddress - intStartAddress) / SECTOR_SIZE;
                    _frmProgress = new SystemFrameworkCS.frmProgress(this, "EZCommand",
                                                                                                     "Programming Ticket File",
                                                                                                     "Progress...", intBlockNumber, true);

                    _frmProgress.EventUserCancel += new SystemFrameworkCS.frmProgress.dlgEventUserCancel(_frmProgress_EventUserCancel);

                    lock (_frmProgress)
                    {
                        _thdFlash = new Thread(this.FlashToLCR);
                        _thdFlash.IsBackground = true;
                        _thdFlash.Start(new Object[] { chrHexFile, intEraseAddress, intStartAddress, intEndAddress, intProgramState });                        
                    }

                    _frmProgress.ShowDialog(this);

                    _frmProgress.EventUserCancel -= new SystemFrameworkCS.frmProgress.dlgEventUserCancel(_frmProgress_EventUserCancel);
                    _frmProgress.Dispose();
                    _frmProgress = null;

                    Application.DoEvents();

                    _thdFlash.Abort();
                    _log.Debug("Flash thread join 6");
                    _thdFlash = null;
                }

                return (_blnFlashSuccess);
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: FlashTicket");
            }

            return (false);
        }

        private byte LCPInstallOpen()
        {
            // Opens the file-API link using the serial settings of the shared comm object and
            // returns 0 on success. 215 comes back when nothing was tried (communication type not
            // serial, or settings unavailable) and on exception.
            byte                                bytReturnCode           = 215;
            byte                                bytDatabits             = 2; 
            byte                                bytDatabytes            = 2; 
            byte                                bytParity               = 3;
            ushort                              shtTimeoutMsec          = 2000;
            Int16                               intCount                = 0;
            string                              strSerialPort           = "", strLabel = "";
            byte[]                              btaLabel                = null;
            LCRComm.LCRComm.COMMUNICATION_TYPE  enmCommunicationSetting = 0;

            try
            {
                _log.Debug("START: LCPInstallOpen");

                //
                // Open the LCR64 serial port.
                //
                enmCommunicationSetting = SystemFrameworkCS.clsVariablesCS._clsLCRComm.LCPGetCommTypeSetting();

                // Communication type 0 is the serial setting; for any other type no install is
                // attempted.
                if (enmCommunicationSetting == 0)
                {
                    //
                    // Serial communication setting.
                    //
                    if (SystemFrameworkCS.clsVariablesCS._clsLCRComm.LCPGetSerialCommSettings(ref strSerialPort, ref bytDatabits, ref bytDatabytes, 
                                                                                             ref bytParity, ref shtTimeoutMsec))
                    {
                        strSerialPort = strSerialPort + ":";
                        strLabel = "EZCommand";
                        // The port name plus a colon is encoded with UnicodeEncoding, two bytes
                        // per character, so "COM1:" becomes 10 bytes.
                        UnicodeEncoding utf8 = new UnicodeEncoding();
                        btaLabel = utf8.GetBytes(strSerialPort);

                        bytReturnCode = LCRComm.clsLCPAPI.LCPInstall(0, strLabel, 255, btaLabel, bytDatabits, 
                                                                                                 bytDatabytes, shtTimeoutMsec, bytParity);

                        // The install is retried only when firmware is also being flashed, up to
                        // 10 more times, one second apart.
                        if (chkEnableFirmware.Checked)
                        {
                            while ((bytReturnCode != 0) && (intCount < 10))
                            {
                                System.Threading.Thread.Sleep(1000);
                                bytReturnCode = LCRComm.clsLCPAPI.LCPInstall(0, strLabel, 255, btaLabel, bytDatabits, 
                                                                                                 bytDatabytes, shtTimeoutMsec, bytParity);
                                intCount++;
                            }
                        }

                        if (bytReturnCode != 0)
                        {
                            _log.Info("btnFlash_Click: Could not connect to an LCR to program");
                            MessageBox.Show("Could not connect to an LCR to program.  Please make sure a node number is specified, " +
                                            "cables are connected, connections " + "are secure and unit is in calibration mode.", "EZCommand");
                            UpdateStatus("No LCR Connected", false, true, true);
                        }
                    }
                }

                return (bytReturnCode);
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: LCPInstallOpen");
            }

            return (215);
        }

        private byte LCPFileServerOpen()
        {
            // Requests a file-server session on SpecifiedNode, passing an IPv4 address structure
            // marshalled to unmanaged memory and freeing it afterwards. With firmware checked, a
            // failed request is retried. The API code is returned as a byte; btnFlash_Click treats
            // 0 as success, and 35 is returned on exception.
            ReturnCode      enmReturnCode   = ReturnCode.mSLFr_OK;
            Int32           intCount        = 0;

            try
            {
                _log.Debug("START: LCPFileServerOpen");

                //
                // Initialize the file server port.
                //
                LCRComm.clsLCPAPI.LCPIP_ADDR IP_Addr = new LCRComm.clsLCPAPI.LCPIP_ADDR(LCRComm.clsLCPAPI.LCP_IPVERSION.IP_VERSION_4);
                IntPtr ipPTR = Marshal.AllocHGlobal(Marshal.SizeOf(IP_Addr));
                Marshal.StructureToPtr(IP_Addr, ipPTR, false);
                Int32 structSize = Marshal.SizeOf(IP_Addr);

                enmReturnCode = (ReturnCode)LCRComm.LcpFileApi.LCPfsreq(SystemFrameworkCS.clsVariablesCS._clsLCRComm.SpecifiedNode, ipPTR);

                if (chkEnableFirmware.Checked)
                {
                    // intCount++ < 10 compares before incrementing, which allows at most 10
                    // retries one second apart.
                    while ((enmReturnCode != ReturnCode.mSLFr_OK) && (intCount++ < 10))
                    {
                        System.Threading.Thread.Sleep(1000);
                        enmReturnCode = (ReturnCode)LCRComm.LcpFileApi.LCPfsreq(SystemFrameworkCS.clsVariablesCS._clsLCRComm.SpecifiedNode, ipPTR);
                    }
                }

                if (ipPTR != System.IntPtr.Zero)
                {
                    Marshal.FreeHGlobal(ipPTR);
                    ipPTR = System.IntPtr.Zero;
                }

                return ((byte)enmReturnCode);
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: LCPFileServerOpen");
            }

            return (35);
        }

        private void LCPFileServerClose(bool blnFileServerMode)
        {
            // Ends the file-server session with LCPabort when one was opened, then calls
            // LCPUninstall on every call, including after a run that used only the serial
            // bootloader.
            try
            {
                _log.Debug("START: LCPFileServerClose");

                //
                // Cleanup after download.
                //
                if (blnFileServerMode)
                {
                    LCRComm.clsLCPAPI.LCPIP_ADDR IP_Addr = new LCRComm.clsLCPAPI.LCPIP_ADDR(LCRComm.clsLCPAPI.LCP_IPVERSION.IP_VERSION_4);
                    IntPtr ipPTR = Marshal.AllocHGlobal(Marshal.SizeOf(IP_Addr));
                    Marshal.StructureToPtr(IP_Addr, ipPTR, false);
                    LCRComm.LcpFileApi.LCPabort(SystemFrameworkCS.clsVariablesCS._clsLCRComm.SpecifiedNode, ipPTR);

                    if (ipPTR != System.IntPtr.Zero)
                    {
                        Marshal.FreeHGlobal(ipPTR);
                        ipPTR = System.IntPtr.Zero;
                    }

                }

                LCRComm.clsLCPAPI.LCPUninstall();
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: LCPFileServerClose");
            }
        }
     
        private bool FlashSLFFile(string strFilename)
        {
            // Sends one grid file to the device. If a file of that name already exists, the user
            // chooses whether to replace it. On replace, the device copy is deleted on a worker
            // thread while a second thread paces a progress bar. FlashToLCRSLF then writes the
            // file on another worker behind a progress form. Returns true unless an exception
            // occurred, including when the user declines or the delete fails.
            SLFFileInformation          slfFileDetails  = new SLFFileInformation();
            FileInfo                    fioCurrent      = null;
            // Starts as mSLFr_OK, so the write also goes ahead when no delete was needed or
            // attempted.
            ReturnCode                  intDelReturnCode = ReturnCode.mSLFr_OK;
            ReturnCode                  enmReturnCode   = ReturnCode.mSLFr_OK;
            Int32                       intCreated      = 0;
            bool                        blnCreated = false;
            IntPtr                      ipFilename      = System.IntPtr.Zero;
            IntPtr                      ipFilenameTarget = System.IntPtr.Zero;
            IntPtr                      fsreqParams     = System.IntPtr.Zero;
            IntPtr                      sfFileInfo      = System.IntPtr.Zero;
            IntPtr                      intCreated_ptr  = System.IntPtr.Zero;
            TRSDialogs.MemoryBoxResult  result;

            try
            {
                _log.Debug("START: FlashSLFFile");

                if (_frmProgress != null)
                {
                    _frmProgress.Dispose();
                    _frmProgress = null;
                }

                if (_thdFlash != null)
                {
                    _thdFlash.Abort();
                    _log.Debug("Flash thread join 1");
                    _thdFlash = null;
                }

                fioCurrent = new FileInfo(strFilename);
                // Only the bare file name is sent to the device; the local folder plays no part
                // there.
                ipFilename = Marshal.StringToHGlobalAnsi(fioCurrent.Name);
                intCreated_ptr = Marshal.AllocHGlobal(sizeof(Int32));
                sfFileInfo = Marshal.AllocHGlobal(Marshal.SizeOf(slfFileDetails));

                //
                // Open communication port to LCR.
                //
                LCRComm.clsLCPAPI.LCPIP_ADDR ipAddress = new LCRComm.clsLCPAPI.LCPIP_ADDR(LCRComm.clsLCPAPI.LCP_IPVERSION.IP_VERSION_4);
                fsreqParams = Marshal.AllocHGlobal(Marshal.SizeOf(ipAddress));
                Marshal.StructureToPtr(ipAddress, fsreqParams, false);

                //
                // Check if file already exists on server. If exists, prompt to delete first.
                //
                enmReturnCode = (ReturnCode)LCRComm.LcpFileApi.LCPSLFFileExists(SystemFrameworkCS.clsVariablesCS._clsLCRComm.SpecifiedNode, 
                                                                                                                        fsreqParams, ipFilename, intCreated_ptr);

                // LCPSLFFileExists writes 1 into this buffer when the file is present on the node.
                intCreated = Marshal.ReadInt32(intCreated_ptr);
                if (intCreated == 1)
                {
                    result = memoryBox.ShowMemoryDialog("File " + fioCurrent.Name + " already exists on node " + SystemFrameworkCS.clsVariablesCS._clsLCRComm.SpecifiedNode + ". Do you want to replace with this one?", 
                                                            "File Exists");
                    
                    // Cancel and No both skip this file and report success, so btnFlash_Click
                    // moves on to the next row.
                    if (result == TRSDialogs.MemoryBoxResult.Cancel)
                    {
                        return (true);
                    }
                    if (result == TRSDialogs.MemoryBoxResult.Yes || result == TRSDialogs.MemoryBoxResult.YesToAll)
                    {
                        blnCreated = true;
                    }
                    if (result == TRSDialogs.MemoryBoxResult.No || result == TRSDialogs.MemoryBoxResult.NoToAll)
                    {
                        return (true);
                    }
                    
                }

                Application.DoEvents();

                //
                // Delete file.
                //
                if (blnCreated)
                {
                    ipFilename = Marshal.StringToHGlobalAnsi(fioCurrent.Name);
                    ipFilenameTarget = Marshal.AllocHGlobal(2);
                    // The device file is opened only to learn its ID and record count; the count
                    // sets the delete progress range.
                    enmReturnCode = (ReturnCode)LCRComm.LcpFileApi.LCPSLFOpenFile(SystemFrameworkCS.clsVariablesCS._clsLCRComm.SpecifiedNode, 
                                                                                                        fsreqParams, ipFilename, SLFa_READWRITE, ipFilenameTarget);

                    if (enmReturnCode == ReturnCode.mSLFr_OK)
                    {
                        //
                        // Get file size.
                        //
                        string strFile = Marshal.PtrToStringAuto(ipFilenameTarget, 1);
                        // The file ID comes back in a 2-byte buffer and has been read as a
                        // one-character string; a single character converts directly to the
                        // number.
                        UInt16 fileIDInt16;
                        if (strFile.Length > 1)
                        {
                            fileIDInt16 = System.Convert.ToUInt16(SystemFrameworkCS.clsFunctions.ByteToInt16String(strFile));
                        }
                        else
                        {
                            fileIDInt16 = Convert.ToByte(strFile.ToCharArray()[0]);
                        }

                        enmReturnCode = (ReturnCode)LCRComm.LcpFileApi.LCPSLFFileInfo(SystemFrameworkCS.clsVariablesCS._clsLCRComm.SpecifiedNode, fsreqParams, 
                                                                                                                                             fileIDInt16, sfFileInfo);
                        mSLFFileInformation mslfFileDetails = new mSLFFileInformation((SLFFileInformation)Marshal.PtrToStructure(sfFileInfo, typeof(SLFFileInformation)));
                        LCRComm.LcpFileApi.LCPSLFCloseFile((UInt16)SystemFrameworkCS.clsVariablesCS._clsLCRComm.SpecifiedNode, fsreqParams, fileIDInt16);

                        UpdateStatus("Deleting " + fioCurrent.Name + " file...", true, false, false);

                        // Threads left from an earlier delete are aborted before new ones start.
                        if (_thdDeleteProgress != null)
                        {
                            _thdDeleteProgress.Abort();
                            _log.Debug("Delete thread join 1");
                            _thdDeleteProgress = null;
                        }

                        if (_thdDeleteFile != null)
                        {
                            _thdDeleteFile.Abort();
                            _log.Debug("Delete thread join 5");
                            _thdDeleteFile = null;
                        }

                        abortDelProgressBar = false;
                        // Two threads run here. _thdDeleteFile performs the delete and sets
                        // abortDelProgressBar when it returns, while _thdDeleteProgress only steps the
                        // bar. The delete result reaches intDelReturnCode through this closure and
                        // is read after the dialog closes.
                        _thdDeleteFile = new Thread(new ThreadStart(delegate()
                        {
                            intDelReturnCode = DeleteLCRSLF1(fioCurrent.Name);
                        }));

                        _thdDeleteFile.IsBackground = true;
                        _thdDeleteFile.Start();

                        // delRecords is reset before the pacing thread starts, because that thread
                        // counts up from it.
                        delRecords = 0;

                        _frmDelProgress = new SystemFrameworkCS.frmProgress(this, "EZCommand",
                                                                                                         "Deleting " + fioCurrent.Name + " File",
                                                                                                             "Progress...", 100, true);

                        // The bar's range is the device file's record count, and DeleteLCRSLF
                        // receives the same count as its step limit.
                        _frmDelProgress.SetRange(mslfFileDetails.numRecords);

                        lock (_frmDelProgress)
                        {
                            _thdDeleteProgress = new Thread(this.DeleteLCRSLF);
                            _thdDeleteProgress.IsBackground = true;
                            _thdDeleteProgress.Start(new Object[] { mslfFileDetails.numRecords });
                        }

                        // ShowDialog blocks the UI thread during the delete. DeleteLCRSLF joins
                        // the delete thread before completing the dialog, so intDelReturnCode
                        // holds the result by the time it is read below.
                        _frmDelProgress.ShowDialog(this);

                        _frmDelProgress.Dispose();
                        _frmDelProgress = null;

                        Application.DoEvents();

                        if (_thdDeleteProgress != null)
                        {
                            _thdDeleteProgress.Abort();
                            _log.Debug("Delete thread join 2");
                            _thdDeleteProgress = null;
                        }
                    }
                }

                if (intDelReturnCode == ReturnCode.mSLFr_OK)
                {
                    //
                    // Now transfer file.
                    //
                    UpdateStatus("Writing " + fioCurrent.Name + " file...", true, false, false);

                    _frmProgress = new SystemFrameworkCS.frmProgress(this, "EZCommand",
                                                                                                     "Loading " + fioCurrent.Name + " File",
                                                                                                         "Progress...", 100, true);

                    _frmProgress.EventUserCancel += new SystemFrameworkCS.frmProgress.dlgEventUserCancel(_frmProgress_EventUserCancel);

                    lock (_frmProgress)
                    {
                        _thdFlash = new Thread(this.FlashToLCRSLF);
                        _thdFlash.IsBackground = true;
                        // FlashToLCRSLF unpacks the full local path and the bare device name by
                        // position.
                        _thdFlash.Start(new Object[] { fioCurrent.FullName, fioCurrent.Name });
                    }

                    _frmProgress.ShowDialog(this);

                    _frmProgress.EventUserCancel -= new SystemFrameworkCS.frmProgress.dlgEventUserCancel(_frmProgress_EventUserCancel);
                    _frmProgress.Dispose();
                    _frmProgress = null;

                    Application.DoEvents();

                    _thdFlash.Abort();
                    _log.Debug("Flash thread join 2");
                    _thdFlash = null;
                }
                else
                {
                    UpdateStatus("Could not delete file " + fioCurrent.Name + ", error = " + intDelReturnCode, false, false, true);
                }

                return (true);
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                if (fsreqParams != System.IntPtr.Zero)
                {
                    Marshal.FreeHGlobal(fsreqParams);
                    fsreqParams = System.IntPtr.Zero;
                }

                _log.Debug("END: FlashSLFFile");
            }

            return (false);
        }

        private void FlashToLCR(object objStartEnd)
        {
            // Worker-thread state machine that drives the bootloader until _blnCancel is set. Each
            // command is the opcode plus a 4-byte big-endian address; replies must echo the
            // opcode, and their third character is an ACK_CODE. Every failed send or bad reply
            // adds to intRetryCount, which resets after each good block; more than RETRY_COUNT
            // retries ends the run without success.
            bool            blnErase            = false;
            char[]          chrHexFile          = null;
            int             intTemp             = 0;
            int             intErrorCount       = 0;
            int             intCount            = 0;
            int             intEraseAddress     = 0;
            int             intStartAddress     = 0;
            int             intEndAddress       = 0;
            int             intBytesRemaining   = 0;
            int             intRetryCount       = 0;
            PROGRAM_STATE   intTransferState    = PROGRAM_STATE.PS_ERASE;
            string          strCommand          = "";
            string          strResponse         = "";
            Object[]        unpackedArray       = null;

            try
            {
                _log.Debug("START: FlashToLCR");

                // Unpacks the argument array in the order FlashFirmware and FlashTicket pack it.
                unpackedArray = (Object[])objStartEnd;
                chrHexFile = (char[])unpackedArray[0];
                intEraseAddress = (int)unpackedArray[1];
                intStartAddress = (int)unpackedArray[2];
                intEndAddress = (int)unpackedArray[3];
                intTransferState = (PROGRAM_STATE)unpackedArray[4];

                //
                // Program the file to the LCR.
                //
                while (_blnCancel == false)
                {
                    switch (intTransferState)
                    {
                        case PROGRAM_STATE.PS_ERASE:
                            //
                            // Build the firmware erase command.
                            //
                            strCommand = Convert.ToChar(ERASE_COMMAND).ToString();
                            // Builds the end address as four bytes, most significant first:
                            // 0x3FFFE gives 00 03 FF FE.
                            intTemp = intEndAddress / 256 / 256 / 256;
                            strCommand = strCommand + Convert.ToChar(intTemp);
                            strCommand = strCommand + Convert.ToChar((intEndAddress - (intTemp * 256 * 256 * 256)) / 256 / 256);
                            intTemp = intEndAddress / 256 / 256;
                            strCommand = strCommand + Convert.ToChar((intEndAddress - (intTemp * 256 * 256)) / 256);
                            strCommand = strCommand + Convert.ToChar(intEndAddress % 256);

                            // On a good send the reply is kept in strResponse for PS_ERASING to
                            // check.
                            if (_clsBootloaderComm.BootloaderSend(strCommand, 5000, true, false, false) == true)
                            {
                                _clsBootloaderComm._smpLCRCommunicationSend.WaitOne();

                                //
                                // Check for errors.
                                //
                                if (_clsBootloaderComm.SendStatus != LCRComm.LCRBootloaderComm.SERIAL_SEND_STATUS.SS_SUCCESS)
                                {
                                    intRetryCount++;
                                    UpdateStatus("Erase, bad response; Retry #" + intRetryCount, false, false, false);
                                }
                                else
                                {
                                    strResponse = _clsBootloaderComm.Message;
                                    _clsBootloaderComm._smpLCRCommunicationReceive.Release();
                                    intTransferState = PROGRAM_STATE.PS_ERASING;
                                }
                            }
                            else
                            {
                                intRetryCount++;
                                UpdateStatus("Erase, could not send message; Retry #" + intRetryCount, false, false, false);
                            }
                            break;

                        case PROGRAM_STATE.PS_ERASING:
                            //
                            // Check for errors.
                            //
                            if (strResponse[0] == ERASE_COMMAND)
                            {
                                //
                                // Check for good response.
                                //
                                switch ((ACK_CODE)strResponse[2])
                                {
                                    case ACK_CODE.AC_FAIL:
                                        intRetryCount++;
                                        UpdateStatus("Erase failed, Retry #" + intRetryCount, false, false, false);
                                        intTransferState = PROGRAM_STATE.PS_ERASE;
                                        break;

                                    case ACK_CODE.AC_ERASING:
                                        UpdateStatus("Erasing application space...", false, false, false);
                                        intTransferState = PROGRAM_STATE.PS_START_PROGRAMMING;
                                        break;

                                    case ACK_CODE.AC_FAIL_VERIFY:
                                        intRetryCount++;
                                        UpdateStatus("Verify failed, Retry #" + intRetryCount, false, false, false);
                                        intTransferState = PROGRAM_STATE.PS_ERASE;
                                        break;

                                    default:
                                        intRetryCount++;
                                        UpdateStatus("Unknown error, Retry #" + intRetryCount, false, false, false);
                                        intTransferState = PROGRAM_STATE.PS_ERASE;
                                        break;
                                }
                            }
                            else
                            {
                                intTransferState = PROGRAM_STATE.PS_ERASE;
                                intRetryCount++;
                            }
                            break;

                        case PROGRAM_STATE.PS_START_PROGRAMMING:
                            //
                            // Now start programming LCR.
                            //
                            if (intStartAddress > intEndAddress)
                            {
                                intRetryCount = 0;

                                if (_blnFlashingFirmware)
                                {
                                    _blnFlashSuccess = true;
                                    _log.Info("Programming successful.");
                                    UpdateStatus("Programming successful.", false, false, false);
                                    _blnCancel = true;
                                }
                                else if(_blnFlashingTicket)
                                {
                                    intTransferState = PROGRAM_STATE.PS_PROGRAMMING_3;
                                }
                            }
                            else
                            {
                                // One progress step per block, including blocks skipped as empty.
                                _frmProgress.ProgressStep();

                                //
                                // Build programming command.
                                //
                                strCommand = Convert.ToChar(PROGRAM_COMMAND).ToString();
                                intTemp = intStartAddress / 256 / 256 / 256;
                                strCommand = strCommand + Convert.ToChar(intTemp);
                                strCommand = strCommand + Convert.ToChar((intStartAddress - (intTemp * 256 * 256 * 256)) / 256 / 256);
                                intTemp = intStartAddress / 256 / 256;
                                strCommand = strCommand + Convert.ToChar((intStartAddress - (intTemp * 256 * 256)) / 256);
                                strCommand = strCommand + Convert.ToChar(intStartAddress % 256);

                                // A block is skipped when every byte up to BLOCK_SIZE or the end
                                // address is 0xFF; the first other byte found forces the block to
                                // be sent.
                                blnErase = true;

                                //
                                // Check for an empty buffer.
                                //
                                for (intCount = 1; intCount <= BLOCK_SIZE; intCount++)
                                {
                                    if ((intStartAddress + (intCount - 1) <= intEndAddress) &&
                                        (chrHexFile[intStartAddress + (intCount - 1)] != 255))
                                     {
                                        blnErase = false;
                                        break;
                                     }
                                }

                                if (blnErase == true)
                                {
                                    intTransferState = PROGRAM_STATE.PS_PROGRAMMING_2;
                                }
                                else
                                {
                                    // The length is BLOCK_SIZE or the bytes left to the end,
                                    // whichever is smaller, sent as two bytes; a last block of
                                    // 8192 bytes gives 0x20 0x00, followed by the data.
                                    intBytesRemaining = BLOCK_SIZE;
                                    if (intBytesRemaining > intEndAddress - intStartAddress + 1)
                                    {
                                        intBytesRemaining = intEndAddress - intStartAddress + 1;
                                    }

                                    strCommand = strCommand + Convert.ToChar(intBytesRemaining / 256);
                                    strCommand = strCommand + Convert.ToChar(intBytesRemaining % 256);

                                    for (intCount = 1; intCount <= intBytesRemaining; intCount++)
                                    {
                                        strCommand = strCommand + chrHexFile[intStartAddress + (intCount - 1)];
                                    }

                                    if (_clsBootloaderComm.BootloaderSend(strCommand, 5000, true, false, false) == true)
                                    {
                                        _clsBootloaderComm._smpLCRCommunicationSend.WaitOne();

                                        //
                                        // Check for errors.
                                        //
                                        if (_clsBootloaderComm.SendStatus != LCRComm.LCRBootloaderComm.SERIAL_SEND_STATUS.SS_SUCCESS)
                                        {
                                            intRetryCount++;
                                            UpdateStatus("Start programming, bad response; Retry #" + intRetryCount, false, false, false);
                                        }
                                        else
                                        {
                                            strResponse = _clsBootloaderComm.Message;
                                            _clsBootloaderComm._smpLCRCommunicationReceive.Release();
                                            intTransferState = PROGRAM_STATE.PS_PROGRAMMING_1;
                                        }
                                    }
                                    else
                                    {
                                        intRetryCount++;
                                        UpdateStatus("Start programming, could not send message; Retry #" + intRetryCount, false, false, false);
                                    }
                                }
                            }
                            break;

                        case PROGRAM_STATE.PS_PROGRAMMING_1:
                            //
                            // Check for errors.
                            //
                            if (strResponse[0] == PROGRAM_COMMAND)
                            {
                                //
                                // Check for good response.
                                //
                                switch ((ACK_CODE)strResponse[2])
                                {
                                    case ACK_CODE.AC_FAIL:
                                        intRetryCount++;
                                        UpdateStatus("Program failed at address ," + String.Format("{0:X8}", intStartAddress) +
                                                    "H, Retry #" + intRetryCount, false, false, false);
                                        // A failed block is resent from the same start address.
                                        intTransferState = PROGRAM_STATE.PS_START_PROGRAMMING;
                                        break;

                                    case ACK_CODE.AC_ERASING:
                                        // AC_ERASING is the success code for a program reply too;
                                        // it moves on to the next block.
                                        intTransferState = PROGRAM_STATE.PS_PROGRAMMING_2;
                                        break;

                                    case ACK_CODE.AC_FAIL_VERIFY:
                                        intRetryCount++;
                                        UpdateStatus("Verify error at address ," + String.Format("{0:X8}", intStartAddress) +
                                                    "H, Retry #" + intRetryCount, false, false, false);
                                        intTransferState = PROGRAM_STATE.PS_START_PROGRAMMING;
                                        intRetryCount++;
                                        break;

                                    default:
                                        intRetryCount++;
                                        UpdateStatus("Unknown error at address ," + String.Format("{0:X8}", intStartAddress)  +
                                                    "H, Retry #" + intRetryCount, false, false, false);
                                        intTransferState = PROGRAM_STATE.PS_START_PROGRAMMING;
                                        intRetryCount++;
                                        break;
                                }
                            }
                            else
                            {
                                intTransferState = PROGRAM_STATE.PS_START_PROGRAMMING;
                                intRetryCount++;
                            }
                            break;

                        case PROGRAM_STATE.PS_PROGRAMMING_2:
                            //
                            // Next block please.
                            //
                            UpdateStatus("Programming LCR600 Board...", false, false, false);
                            // Advances one block. An overshoot is clamped to end + 1 so
                            // PS_START_PROGRAMMING sees start > end and finishes.
                            intStartAddress += BLOCK_SIZE;
                            if (intStartAddress > intEndAddress)
                            {
                                intStartAddress = intEndAddress + 1;
                            }
                            intTransferState = PROGRAM_STATE.PS_START_PROGRAMMING;
                            intRetryCount = 0;
                            break;

                        case PROGRAM_STATE.PS_PROGRAMMING_3:
                            //
                            // Start the application.
                            //
                            strCommand = Convert.ToChar(EXECUTE_COMMAND).ToString();

                            if (_clsBootloaderComm.BootloaderSend(strCommand, 0, true, false, true) == true)
                            {
                                _clsBootloaderComm._smpLCRCommunicationSend.WaitOne();

                                //
                                // Check for errors.
                                //
                                if (_clsBootloaderComm.SendStatus != LCRComm.LCRBootloaderComm.SERIAL_SEND_STATUS.SS_SUCCESS)
                                {
                                    _log.Debug("FlashToLCR PS_PROGRAMMING_3: Bad response");
                                    intRetryCount++;
                                    UpdateStatus("Programming 3, bad response; Retry #" + intRetryCount, false, false, false);
                                }
                                else
                                {
                                    strResponse = _clsBootloaderComm.Message;
                                    _clsBootloaderComm._smpLCRCommunicationReceive.Release();
                                    intTransferState = PROGRAM_STATE.PS_PROGRAMMING_DONE;
                                }
                            }
                            else
                            {
                                intRetryCount++;
                                UpdateStatus("Programming 3, could not send message; Retry #" + intRetryCount, false, false, false);
                            }
                            break;

                        case PROGRAM_STATE.PS_PROGRAMMING_DONE:
                            //
                            // Check for errors.
                            //
                            if ((strResponse[0] == EXECUTE_COMMAND) || (intErrorCount > RETRY_COUNT))
                            {
                                _blnFlashSuccess = true;
                                _log.Info("Programming successful.");
                                UpdateStatus("Programming successful.", false, false, false);
                                _blnCancel = true;
                            }
                            else
                            {
                                System.Threading.Thread.Sleep(250);
                                intErrorCount++;
                            }
                            break;

                        case PROGRAM_STATE.PS_ERASE_PARTIAL:
                            //
                            // Build the partial erase command.
                            //
                            strCommand = Convert.ToChar(ERASE_COMMAND2).ToString();
                            // The same 4-byte address encoding as the full erase, but with the
                            // current sector address and ERASE_COMMAND2.
                            intTemp = intEraseAddress / 256 / 256 / 256;
                            strCommand = strCommand + Convert.ToChar(intTemp);
                            strCommand = strCommand + Convert.ToChar((intEraseAddress - (intTemp * 256 * 256 * 256)) / 256 / 256);
                            intTemp = intEraseAddress / 256 / 256;
                            strCommand = strCommand + Convert.ToChar((intEraseAddress - (intTemp * 256 * 256)) / 256);
                            strCommand = strCommand + Convert.ToChar(intEraseAddress % 256);

                            if (_clsBootloaderComm.BootloaderSend(strCommand, 5000, true, false, false) == true)
                            {
                                _clsBootloaderComm._smpLCRCommunicationSend.WaitOne();

                                //
                                // Check for errors.
                                //
                                if (_clsBootloaderComm.SendStatus != LCRComm.LCRBootloaderComm.SERIAL_SEND_STATUS.SS_SUCCESS)
                                {
                                    intRetryCount++;
                                    UpdateStatus("Erase partial, bad response; Retry #" + intRetryCount, false, false, false);
                                }
                                else
                                {
                                    strResponse = _clsBootloaderComm.Message;
                                    _clsBootloaderComm._smpLCRCommunicationReceive.Release();
                                    intTransferState = PROGRAM_STATE.PS_ERASING_2;
                                }
                            }
                            else
                            {
                                intRetryCount++;
                                UpdateStatus("Erase partial, could not send message; Retry #" + intRetryCount, false, false, false);
                            }
                            break;

                        case PROGRAM_STATE.PS_ERASING_2:
                            //
                            // Check for errors.
                            //
                            if (strResponse[0] == ERASE_COMMAND2)
                            {
                                //
                                // Check for good response.
                                //
                                switch ((ACK_CODE)strResponse[2])
                                {
                                    case ACK_CODE.AC_FAIL:
                                        intRetryCount++;
                                        UpdateStatus("Erase failed, Retry #" + intRetryCount, false, false, false);
                                        intTransferState = PROGRAM_STATE.PS_ERASE_PARTIAL;
                                        break;

                                    case ACK_CODE.AC_ERASING:
                                        UpdateStatus("Erasing application space...", false, false, false);
                                        // Each acknowledged sector moves the erase address on by
                                        // SECTOR_SIZE until it passes the end; from 0x3E000 to
                                        // 0x3FFFF that is four erase commands.
                                        intEraseAddress += SECTOR_SIZE;
                                        if (intEraseAddress <= intEndAddress)
                                        {
                                            intTransferState = PROGRAM_STATE.PS_ERASE_PARTIAL;
                                        }
                                        else
                                        {
                                            intTransferState = PROGRAM_STATE.PS_START_PROGRAMMING;
                                        }
                                        break;

                                    case ACK_CODE.AC_FAIL_VERIFY:
                                        intRetryCount++;
                                        UpdateStatus("Verify failed, Retry #" + intRetryCount, false, false, false);
                                        intTransferState = PROGRAM_STATE.PS_ERASE_PARTIAL;
                                        break;

                                    default:
                                        intRetryCount++;
                                        UpdateStatus("Unknown error, Retry #" + intRetryCount, false, false, false);
                                        intTransferState = PROGRAM_STATE.PS_ERASE_PARTIAL;
                                        break;
                                }
                            }
                            else
                            {
                                intTransferState = PROGRAM_STATE.PS_ERASE_PARTIAL;
                                intRetryCount++;
                            }
                            break;
                    }

                    //
                    // Handle too many retries.
                    //
                    if (intRetryCount > RETRY_COUNT)
                    {
                        _log.Info("Could not communicate with the LCR.");
                        UpdateStatus("Could not communicate with the LCR.", false, false, true);
                        _blnCancel = true;
                    }
                }
                
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                // The progress form is told the work is over however the loop ended, including
                // after an exception.
                if (_frmProgress != null)
                {
                    _frmProgress.OperationComplete();
                }

                _log.Debug("END: FlashToLCR");
            }
        }

        private void FlashToLCRSLF(object objStartEnd)
        {
            // Worker thread that copies the records of a local SLF file into a new file on the
            // device. It opens the source, reads its file information, starts a file-server
            // transaction, has OpenNewServerSLFFile create and open the target, and sends each
            // record with LCPSLFCreateRec. Files with keys are read in order with ReadLO and
            // ReadNX on key 0; a file without keys sends the single record read by Read. Errors
            // end the thread with a status message.
            bool                created             = false;
            byte[]              chrGet              = null;
            IntPtr              lpChrGet            = System.IntPtr.Zero;
            IntPtr              ipFilename          = System.IntPtr.Zero;
            ReturnCode          enmReturnCode       = ReturnCode.mSLFr_HW_Unknown;
            ReturnCode          numRead             = ReturnCode.mSLFr_HW_Unknown;
            ReturnCode          numWritten          = ReturnCode.mSLFr_HW_Unknown;
            UInt16              targetFileNumber    = 0;
            UInt16              SL7MsgMask          = 0x00FF;
            IntPtr              fsreqParams         = System.IntPtr.Zero;
            string              filename            = "";
            string              filenameSource      = "";
            Object[]            unpackedArray       = null;
            mSLFFileInformation msfsourceFdX;
            mSLFFileInformation msftargetFdX;

            try
            {
                _log.Debug("START: FlashToLCRSLF");

                unpackedArray = (Object[])objStartEnd;
                filename = (string)unpackedArray[0];
                filenameSource = (string)unpackedArray[1];

                slfFile = new SLFFile(filename);
        
                enmReturnCode = slfFile.Open(ManagedSLF.FileAccess.mSLFa_READONLY);

                if (enmReturnCode != ReturnCode.mSLFr_OK)
                {
                    UpdateStatus("Source file open failed.  Error = " + enmReturnCode, false, false, true);
                    return;
                }

                //
                // Get source file details.
                //
                msfsourceFdX = new mSLFFileInformation(new SLFFileInformation());
                // Source and target information start with the same values; only the target record
                // size may change afterwards.
                enmReturnCode = slfFile.FileInfo(ref msfsourceFdX);

                msftargetFdX = new mSLFFileInformation(new SLFFileInformation());
                enmReturnCode = slfFile.FileInfo(ref msftargetFdX);

                //
                // Files with a non-zero low byte in the file ID get a record size derived from it.
                //
                if ((SL7MsgMask & msfsourceFdX.fileID) != 0)
                {
                    // File ID 0x0123 gives 0x23 + 7 = a 42-byte target record.
                    msftargetFdX.recSize = (UInt16)((SL7MsgMask & msfsourceFdX.fileID) + 6 + 1);
                }

                // The device file takes the bare name passed in, not the full local path.
                ipFilename = Marshal.StringToHGlobalAnsi(filenameSource);

                //
                // Open communication port to LCR.
                //
                LCRComm.clsLCPAPI.LCPIP_ADDR IP_Addr = new LCRComm.clsLCPAPI.LCPIP_ADDR(LCRComm.clsLCPAPI.LCP_IPVERSION.IP_VERSION_4);
                fsreqParams = Marshal.AllocHGlobal(Marshal.SizeOf(IP_Addr));
                Marshal.StructureToPtr(IP_Addr, fsreqParams, false);
                enmReturnCode = (ReturnCode)LCRComm.LcpFileApi.LCPfsreq(SystemFrameworkCS.clsVariablesCS._clsLCRComm.SpecifiedNode, fsreqParams);

                if (enmReturnCode != ReturnCode.mSLFr_OK)
                {
                    UpdateStatus("Could not start LCPF transaction.  Error = " + enmReturnCode, false, false, true);
                    return;
                }

                //
                // File Creation.
                //
                enmReturnCode = OpenNewServerSLFFile(ipFilename, msftargetFdX, ref targetFileNumber, ref created);

                // OpenNewServerSLFFile runs CreateSLFFile, which reads key details from slfFile,
                // so the source must already be open at this point.
                if (enmReturnCode != ReturnCode.mSLFr_OK)
                {
                    UpdateStatus("Destination file open failed.  Error = " + enmReturnCode, false, false, true);
                    return;
                }

                //
                // Copy SLF record to device.
                //
                chrGet = new byte[msfsourceFdX.recSize];
                // The managed buffer is sized for a source record and the unmanaged one for a
                // target record; Marshal.Copy moves target recSize bytes from the first into the
                // second.
                lpChrGet = Marshal.AllocHGlobal(msftargetFdX.recSize);

                //
                // Show progress.
                //
                _frmProgress.SetRange(msfsourceFdX.numRecords);

                // numKeys decides how the source is read: at least one key means an ordered walk
                // over every record.
                if (msfsourceFdX.numKeys >= 1)
                {
                    //
                    // Read the first record.
                    //
                    enmReturnCode = slfFile.ReadLO(0, ref chrGet);

                    if (enmReturnCode != ReturnCode.mSLFr_OK)
                    {
                        UpdateStatus("Read from source file failed, error = " + enmReturnCode, false, false, true);
                        return;
                    }

                    do
                    {
                        //
                        // Check if cancel was selected.
                        //
                        if (_blnCancel == true)
                        {
                            UpdateStatus("Write cancelled by user", false, false, true);
                            return;
                        }

                        // Cancel is checked once per record before it is sent; the bar steps once
                        // per record toward numRecords.
                        _frmProgress.ProgressStepCount(1);
                        //
                        // Send the record to the LCR.
                        // 
                        Marshal.Copy(chrGet, 0, lpChrGet, msftargetFdX.recSize);
                        numWritten = (ReturnCode)LCRComm.LcpFileApi.LCPSLFCreateRec(SystemFrameworkCS.clsVariablesCS._clsLCRComm.SpecifiedNode, fsreqParams, 
                                                                                                                                           targetFileNumber, lpChrGet);
                        if (numWritten != ReturnCode.mSLFr_OK)
                        {
                            _log.Error("Could not write record to target file, error is " + numWritten);
                        }

                        if (numWritten != ReturnCode.mSLFr_OK)
                        {
                            // A failed write ends the loop, and the check after the loop reports
                            // it.
                            break;
                        }

                        //
                        // Read the next record from the SLF file.
                        //
                        numRead = slfFile.ReadNX(0, ref chrGet);
                    }
                    while (numRead == ReturnCode.mSLFr_OK);
                }
                else
                {
                    //
                    // Zero key files, zero origin, short read.
                    //
                    enmReturnCode = slfFile.Read(ref chrGet);

                    if (enmReturnCode != ReturnCode.mSLFr_OK)
                    {
                        UpdateStatus("Read from source file failed, error = " + enmReturnCode, false, false, true);
                        return;
                    }

                    _frmProgress.ProgressStepCount(1);

                    //
                    // Send the record to the LCR.
                    // 
                    Marshal.Copy(chrGet, 0, lpChrGet, msftargetFdX.recSize);
                    numWritten = (ReturnCode)LCRComm.LcpFileApi.LCPSLFCreateRec(SystemFrameworkCS.clsVariablesCS._clsLCRComm.SpecifiedNode, 
                                                                                                                            fsreqParams, targetFileNumber, lpChrGet);
                    if (numWritten != ReturnCode.mSLFr_OK)
                    {
                        _log.Error("Could not write record to target file, error is " + numWritten);
                    }
                }

                if (numWritten != ReturnCode.mSLFr_OK)
                {
                    UpdateStatus("Write to destination file failed, error = " + numWritten, false, false, true);
                    return;
                }
                else
                {
                    UpdateStatus(new FileInfo(filename).Name + " written to LCR successfully.", false, false, false);
                }
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                //
                // Cleanup arrays.
                //
                if (lpChrGet != System.IntPtr.Zero)
                {
                    Marshal.FreeHGlobal(lpChrGet);
                    lpChrGet = System.IntPtr.Zero;
                }

                if (slfFile != null)
                {
                    slfFile.Close();
                }

                // File number 0 means the target was never opened, so no close is sent.
                if (targetFileNumber > 0)
                {
                    LCRComm.LcpFileApi.LCPSLFCloseFile((UInt16)SystemFrameworkCS.clsVariablesCS._clsLCRComm.SpecifiedNode, fsreqParams, targetFileNumber);
                }

                if (fsreqParams != System.IntPtr.Zero)
                {
                    Marshal.FreeHGlobal(fsreqParams);
                    fsreqParams = System.IntPtr.Zero;
                }

                if (_frmProgress != null)
                {
                    _frmProgress.OperationComplete();
                }

                _log.Debug("END: FlashToLCRSLF");
            }
        }

        private ReturnCode OpenNewServerSLFFile(IntPtr iprFilename, mSLFFileInformation msfSource,
                                                                                    ref UInt16 shtFileNumber, ref bool blnCreated)
        {
            // Creates the target through CreateSLFFile and, when that succeeds, opens it
            // read-write; LCPSLFOpenFile writes the file number into a 2-byte buffer preset to
            // zero. The number goes out through shtFileNumber and stays 0 when nothing was opened.
            // The returned code comes from the create on failure and from the open otherwise.
            ReturnCode intReturnCode    = ReturnCode.mSLFr_HW_Unknown;
            IntPtr iprOptReq            = System.IntPtr.Zero;
            string strFile              = "";

            try
            {
                _log.Debug("START: OpenNewSLFFile");

                blnCreated = false;
                iprOptReq = Marshal.AllocHGlobal(2);
                Marshal.WriteInt16(iprOptReq, 0);

                shtFileNumber = 0;

                //
                // Open communication port to LCR.
                //
                LCRComm.clsLCPAPI.LCPIP_ADDR ipAddress = new LCRComm.clsLCPAPI.LCPIP_ADDR(LCRComm.clsLCPAPI.LCP_IPVERSION.IP_VERSION_4);
                IntPtr fsreqParams = Marshal.AllocHGlobal(Marshal.SizeOf(ipAddress));
                Marshal.StructureToPtr(ipAddress, fsreqParams, false);

                intReturnCode = CreateSLFFile(iprFilename, msfSource);

                if (intReturnCode == ReturnCode.mSLFr_OK)
                {
                    intReturnCode = (ReturnCode)LCRComm.LcpFileApi.LCPSLFOpenFile(SystemFrameworkCS.clsVariablesCS._clsLCRComm.SpecifiedNode, 
                                                                                                      fsreqParams, iprFilename, SLFa_READWRITE, iprOptReq);
                    blnCreated = true;
                }

                if (fsreqParams != System.IntPtr.Zero)
                {
                    Marshal.FreeHGlobal(fsreqParams);
                    fsreqParams = System.IntPtr.Zero;
                }

                // The 2-byte buffer is read back as one character and converted to the file
                // number; an untouched zero buffer gives number 0.
                strFile = Marshal.PtrToStringAuto(iprOptReq, 1);
                if (strFile.Length > 1)
                {
                    shtFileNumber = System.Convert.ToUInt16(SystemFrameworkCS.clsFunctions.ByteToInt16String(strFile));
                }
                else
                {
                    shtFileNumber = Convert.ToByte(strFile.ToCharArray()[0]);
                }
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: OpenNewSLFFile");
            }

            return (intReturnCode);
        }

        private ReturnCode DeleteLCRSLF1(string strFilename)
        {

            // Runs on _thdDeleteFile. It deletes the named file on SpecifiedNode, sets
            // abortDelProgressBar as soon as the call returns so the pacing thread stops, and
            // reports a non-zero code in the status text. FlashSLFFile receives the code through
            // its closure.
            ReturnCode intDelReturnCode = ReturnCode.mSLFr_HW_Unknown;
            
            try
            {
                _log.Debug("START: DeleteLCRSLF1");

                IntPtr ipFilename = Marshal.StringToHGlobalAnsi(strFilename);

                //
                // Set up parameters.
                //
                LCRComm.clsLCPAPI.LCPIP_ADDR ipAddress = new LCRComm.clsLCPAPI.LCPIP_ADDR(LCRComm.clsLCPAPI.LCP_IPVERSION.IP_VERSION_4);
                IntPtr fsreqParams = Marshal.AllocHGlobal(Marshal.SizeOf(ipAddress));
                Marshal.StructureToPtr(ipAddress, fsreqParams, false);

                intDelReturnCode = (ReturnCode)LCRComm.LcpFileApi.LCPSLFDeleteFile(SystemFrameworkCS.clsVariablesCS._clsLCRComm.SpecifiedNode, fsreqParams, 
                                                                                                                                   ipFilename);
                if (fsreqParams != System.IntPtr.Zero)
                {
                    Marshal.FreeHGlobal(fsreqParams);
                    fsreqParams = System.IntPtr.Zero;
                }

                // Set whatever the result, so the pacing loop in DeleteLCRSLF ends as soon as the
                // device answers.
                abortDelProgressBar = true;

                if (intDelReturnCode != 0)
                {
                    UpdateStatus("Could not delete file " + strFilename + ", error = " + intDelReturnCode, false, false, true);
                }
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: DeleteLCRSLF1");
            }
            return (intDelReturnCode);
        }

        private void DeleteLCRSLF(object objStartEnd)
        {
            // Paces the progress bar. It steps the delete bar every 160 ms until the delete thread
            // finishes or intRecords + 1 steps have passed; 100 records allow about 16 s of steps.
            // It then waits for the delete thread, so the dialog stays up until the delete is done.
            // The finally calls OperationComplete so the delete dialog always closes.
            Object[] unpackedArray = null;
            try
            {
                unpackedArray = (Object[])objStartEnd;
                int intRecords = (int)unpackedArray[0];

                _log.Debug("START: DeleteLCRSLF");

                while ((abortDelProgressBar == false) && (delRecords <= intRecords))
                {
                    _frmDelProgress.ProgressStepCount(1);
                    Thread.Sleep(160);
                    delRecords++;
                }

                _thdDeleteFile.Join();
                _thdDeleteProgress.Abort();
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _frmDelProgress.OperationComplete();
                _log.Debug("END: DeleteLCRSLF");
            }
        }

        private ReturnCode CreateSLFFile(IntPtr iprFilename, mSLFFileInformation msfSource)
        {
            // Creates the device file with the source's type, record size, encryption flag, public
            // key, name and file ID, then creates each key using details read from slfFile. If
            // every key succeeds the create is finalised; if one fails, the partly created file is
            // deleted and the delete's code is returned. A failed first create returns its code
            // without further calls.
            ReturnCode      intReturnCode       = ReturnCode.mSLFr_HW_Unknown;
            IntPtr          iprPublicKey        = System.IntPtr.Zero;
            IntPtr          iprName             = System.IntPtr.Zero;
            IntPtr          iprKeyID            = System.IntPtr.Zero;
            mSLFKeyInformation msfKI;
            IntPtr          fsreqParams         = System.IntPtr.Zero;

            try
            {
                _log.Debug("START: CreateSLFFile");

                iprKeyID = Marshal.AllocHGlobal(2);
                iprPublicKey = Marshal.StringToHGlobalAnsi(msfSource.publicKey);
                iprName = Marshal.StringToHGlobalAnsi(msfSource.name);
                msfKI = new mSLFKeyInformation(new SLFKeyInformation());
                LCRComm.clsLCPAPI.LCPIP_ADDR ipAddress = new LCRComm.clsLCPAPI.LCPIP_ADDR(LCRComm.clsLCPAPI.LCP_IPVERSION.IP_VERSION_4);
                fsreqParams = Marshal.AllocHGlobal(Marshal.SizeOf(ipAddress));
                Marshal.StructureToPtr(ipAddress, fsreqParams, false);

                intReturnCode =  (ReturnCode)LCRComm.LcpFileApi.LCPSLFCreateFile(SystemFrameworkCS.clsVariablesCS._clsLCRComm.SpecifiedNode,
                                                                                                                      fsreqParams,
                                                                                                                      iprFilename,
                                                                                                                      msfSource.fileType,
                                                                                                                      msfSource.recSize,
                                                                                                                      msfSource.encrypted,
                                                                                                                      iprPublicKey, 
                                                                                                                      iprName,
                                                                                                                      msfSource.fileID);
                if (intReturnCode == 0)
                {
                    //
                    // Copy the key details to the RTU (iff they exist).
                    //
                    if (msfSource.numKeys > 0)
                    {
                        // Keys are numbered from 0, and each key ID is sent as the decimal text of
                        // its index.
                        for (ushort intCount = 0; intCount < msfSource.numKeys; intCount++)
                        {
                            iprKeyID = Marshal.StringToHGlobalAnsi(intCount.ToString());
                            
                            //
                            // Get one of the keys.
                            // 
                            intReturnCode = slfFile.KeyInfo(intCount, ref msfKI);

                            //
                            // Create the key on the RTU.
                            //
                            intReturnCode = (ReturnCode)LCRComm.LcpFileApi.LCPSLFCreateKey(SystemFrameworkCS.clsVariablesCS._clsLCRComm.SpecifiedNode,
                                                                                                                        fsreqParams,
                                                                                                                        iprFilename, 
                                                                                                                        msfKI.keyType, 
                                                                                                                        msfKI.keyOffset, 
                                                                                                                        msfKI.keySize, 
                                                                                                                        iprKeyID);
                            // The first key that fails stops the loop and leads to the delete
                            // below.
                            if (intReturnCode != 0)
                            {
                                break;
                            }
                        }
                    }

                    if (intReturnCode == ReturnCode.mSLFr_OK)
                    {
                        intReturnCode = (ReturnCode)LCRComm.LcpFileApi.LCPSLFFinalizeCreate(SystemFrameworkCS.clsVariablesCS._clsLCRComm.SpecifiedNode, 
                                                                                                                                            fsreqParams, iprFilename);
                    }
                    else
                    {
                        //
                        // Delete file.
                        //
                        intReturnCode = (ReturnCode)LCRComm.LcpFileApi.LCPSLFDeleteFile(SystemFrameworkCS.clsVariablesCS._clsLCRComm.SpecifiedNode, 
                                                                                                                                        fsreqParams, iprFilename);
                    }
                }
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                if (fsreqParams != System.IntPtr.Zero)
                {
                    Marshal.FreeHGlobal(fsreqParams);
                    fsreqParams = System.IntPtr.Zero;
                }

                _log.Debug("END: CreateSLFFile");
            }

            return (intReturnCode);
        }
        #endregion
    }
}
