using System;
using System.ComponentModel;
using System.Drawing;
using System.Data;
using System.Windows.Forms;
using C1.Win.C1List;
using LCRComm;
using SystemFrameworkCS;
using static SystemFrameworkCS.clsVariablesCS;
using NLog;

namespace EZCommand
{
    /// <summary>
    /// Activate, Clear, Save, EnableApplyToLCR, PopulateConfigFields, RetrieveDataFromLCR,
    /// LoadProductSetupData and ClearFields are public. Inside the control, the Restore button
    /// calls Clear(true) and the Apply To LCR button calls Save.
    /// </summary>
    public class uclPOSProductSetupDetail : UserControl, ifcUserControl
    {
        /// <summary>
        /// Each handler and public method logs START and END at debug level through this logger.
        /// Each one also logs any exception it catches and then swallows it instead of rethrowing,
        /// so callers see no exceptions from this control.
        /// </summary>
        private Logger _log = LogManager.GetCurrentClassLogger();

        /// <summary>
        /// The tooltip is created with this container as its owner, so disposing the container in
        /// Dispose(bool) also disposes the tooltip.
        /// </summary>
        private IContainer components;
        private Label lblPOSPSProductNumber;
        private Label lblPOSPSPricePerUnit;
        private Label lblPOSPSCashDiscountName;
        private Label lblPOSPSCashDiscountNumber;
        private Label lblPOSPSTaxCategoryName;
        private Label lblPOSPSTaxCategoryNumber;
        private Label lblPOSPSCalibrationName;
        private Label lblPOSPSCalibrationNumber;
        private Label lblPOSPSProductName;
        private Label lblPOSPSVolumeDiscountName;
        private Label lblPOSPSVolumeDiscountNumber;
        private Label lblPOSPSProductCode;
        private TextBox txtPOSPSProductCode;
        private TextBox txtPOSPSProductName;
        private TextBox txtPOSPSCalibrationName;
        private TextBox txtPOSPSTaxCategoryName;
        private TextBox txtPOSPSCashDiscountName;
        private TextBox txtPOSPSVolumeDiscountName;
        private TextBox txtPOSPSPricePerUnit;
        private Button btnPOSPSCancel;
        private C1Combo cboPOSProductNumber;
        private C1Combo cboPOSPSVolumeDiscountNumber;
        private C1Combo cboPOSPSCashDiscountNumber;
        private C1Combo cboPOSPSTaxCategoryNumber;
        private C1Combo cboPOSPSCalibrationNumber;
        private Button btnPOSPSApplyToLCR;
        private ToolTip ttpPOSProduct;

        /// <summary>
        /// This is set once Activate has loaded the field configuration and wired field events. If
        /// either step throws, it stays false and the next Activate repeats them.
        /// </summary>
        private bool _blnVisited;
        /// <summary>
        /// Set true while code itself changes cboPOSProductNumber.Text or refills the fields, so
        /// that cboPOSProductNumber_SelChange returns at once instead of loading the product again.
        /// Each place that sets it clears it again when it is done.
        /// </summary>
        private bool _blnDoNotReload;
        /// <summary>
        /// This is true only for the duration of RetrieveDataFromLCR, and it is reset in that
        /// method's finally.
        /// </summary>
        private bool _blnRetrievingData;
        private bool _blnUpdated;

        /// <summary>
        /// Raised with a message text and three flags. The last flag is true only in the two
        /// failure messages raised in this control; the start and success messages pass false
        /// there.
        /// </summary>
        public event dlgStatus UpdateStatus;
        /// <summary>
        /// Raised with no arguments when a read returns LR_FAIL or a write returns LW_FAIL.
        /// </summary>
        public event dlgCommunicationFailed CommunicationFailed;
        /// <summary>
        /// Raised by Clear with this control and its blnUpdateForm argument, before the fields are
        /// refilled from the configuration.
        /// </summary>
        public event dlgClear ConfigurationClear;
        public event dlgSave ConfigurationSave;

        /// <summary>
        /// This reports the shared configuration's state, which covers all screens and not only
        /// this one.
        /// </summary>
        public bool IsDirty
        {
            get
            {
                return clsVariables._clsConfiguration.IsDirty;
            }
        }

        public bool IsUpdated
        {
            get
            {
                return _blnUpdated;
            }
        }

        #region POS Product
        /// <summary>
        /// The four sibling screens are passed in so that each linked number combo can reuse their
        /// list-loading handlers. Only the product number combo loads its own list, through
        /// handlers wired in InitializeComponent.
        /// </summary>
        public uclPOSProductSetupDetail(uclCalibrationSetup uclCalibrationSetup1, uclPOSCashDiscount uclPOSCashDiscount1, uclPOSTax uclPOSTax1, uclPOSVolumeDiscount uclPOSVolumeDiscount1)
        {

            try
            {
                _log.Debug("START: uclPOSProductSetupDetail");
                InitializeComponent();

                // Configure product number combo
                cboPOSProductNumber.DropDownWidth = 450;
                // The width of 450 lasts only until the product list is first opened, when
                // cboPOSProductNumber_BeforeOpen sets it to 240. The designer's LeftDown position
                // is replaced here by RightDown.
                cboPOSProductNumber.DropdownPosition = DropdownPositionEnum.RightDown;

                // Configure cal number combo
                cboPOSPSCalibrationNumber.DropDownWidth = 450;
                cboPOSPSCalibrationNumber.DropdownPosition = DropdownPositionEnum.RightDown;
                // The list contents for each linked combo come from the other screens' BeforeOpen
                // handlers. If one of the passed controls is null, the exception skips the rest of
                // this setup and is only logged.
                cboPOSPSCalibrationNumber.BeforeOpen += uclCalibrationSetup1.cboRegCSCalibrationNumber_BeforeOpen;
                // After a new calibration number is chosen, its name is looked up into the
                // read-only box. The cash discount, tax and volume discount combos below are wired
                // the same way.
                cboPOSPSCalibrationNumber.SelChange += cboPOSPSCalibrationNumber_SelChange;

                // Configure cash discount number combo
                cboPOSPSCashDiscountNumber.DropDownWidth = 450;
                cboPOSPSCashDiscountNumber.DropdownPosition = DropdownPositionEnum.RightDown;
                cboPOSPSCashDiscountNumber.BeforeOpen += uclPOSCashDiscount1.cboPOSCashCashDiscountNumber_BeforeOpen;
                cboPOSPSCashDiscountNumber.SelChange += cboPOSPSCashDiscountNumber_SelChange;

                // Configure tax name combo
                cboPOSPSTaxCategoryNumber.DropDownWidth = 450;
                cboPOSPSTaxCategoryNumber.DropdownPosition = DropdownPositionEnum.RightDown;
                cboPOSPSTaxCategoryNumber.BeforeOpen += uclPOSTax1.cboPOSTaxTaxCategoryNumber_BeforeOpen;
                cboPOSPSTaxCategoryNumber.SelChange += cboPOSPSTaxCategoryNumber_SelChange;

                // Configure volume discount number combo
                cboPOSPSVolumeDiscountNumber.DropDownWidth = 450;
                cboPOSPSVolumeDiscountNumber.DropdownPosition = DropdownPositionEnum.RightDown;
                cboPOSPSVolumeDiscountNumber.BeforeOpen += uclPOSVolumeDiscount1.cboPOSVolVolumeDiscountNumber_BeforeOpen;
                cboPOSPSVolumeDiscountNumber.SelChange += cboPOSPSVolumeDiscountNumber_SelChange;

            }
            catch (Exception e)
            {

                _log.ErrorException(e.Message, e);
            }

            finally
            {
                _log.Debug("END: uclPOSProductSetupDetail");
            }
        }
        #endregion

        #region Destructor
        ~uclPOSProductSetupDetail()
        {
        }

        /// <summary>
        /// Hides the inherited Dispose and forwards to it. The base call ends in the override below
        /// with disposing set to true.
        /// </summary>
        public new void Dispose()
        {
            base.Dispose();
        }

        /// <summary>
        /// The designer container is freed only on an explicit dispose. The base call then releases
        /// the child controls.
        /// </summary>
        protected override void Dispose(bool disposing)
        {
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }
        #endregion POS product defaults

        #region Component Designer generated code

        /// <summary>
        /// Builds the layout. The editable boxes cap input at 3 characters for the code, 25 for the
        /// name and 10 for the price. The four name boxes fed by the linked combos are read-only
        /// and skipped by Tab. Only the product number combo has its SelChange and BeforeOpen
        /// handlers wired here; the constructor wires the other combos. The BeginInit and EndInit
        /// calls bracket the five combos so that their properties take effect together.
        /// </summary>
        private void InitializeComponent()
        {
            this.components = new Container();
            ComponentResourceManager resources = new ComponentResourceManager(typeof(uclPOSProductSetupDetail));
            this.lblPOSPSProductNumber = new Label();
            this.lblPOSPSPricePerUnit = new Label();
            this.lblPOSPSCashDiscountName = new Label();
            this.lblPOSPSCashDiscountNumber = new Label();
            this.lblPOSPSTaxCategoryName = new Label();
            this.lblPOSPSTaxCategoryNumber = new Label();
            this.lblPOSPSCalibrationName = new Label();
            this.lblPOSPSCalibrationNumber = new Label();
            this.lblPOSPSProductName = new Label();
            this.lblPOSPSVolumeDiscountName = new Label();
            this.lblPOSPSVolumeDiscountNumber = new Label();
            this.lblPOSPSProductCode = new Label();
            this.txtPOSPSProductCode = new TextBox();
            this.txtPOSPSProductName = new TextBox();
            this.txtPOSPSCalibrationName = new TextBox();
            this.txtPOSPSTaxCategoryName = new TextBox();
            this.txtPOSPSCashDiscountName = new TextBox();
            this.txtPOSPSVolumeDiscountName = new TextBox();
            this.txtPOSPSPricePerUnit = new TextBox();
            this.btnPOSPSCancel = new Button();
            this.cboPOSProductNumber = new C1Combo();
            this.cboPOSPSVolumeDiscountNumber = new C1Combo();
            this.cboPOSPSCashDiscountNumber = new C1Combo();
            this.cboPOSPSTaxCategoryNumber = new C1Combo();
            this.cboPOSPSCalibrationNumber = new C1Combo();
            this.btnPOSPSApplyToLCR = new Button();
            this.ttpPOSProduct = new ToolTip(this.components);
            ((ISupportInitialize)(this.cboPOSProductNumber)).BeginInit();
            ((ISupportInitialize)(this.cboPOSPSVolumeDiscountNumber)).BeginInit();
            ((ISupportInitialize)(this.cboPOSPSCashDiscountNumber)).BeginInit();
            ((ISupportInitialize)(this.cboPOSPSTaxCategoryNumber)).BeginInit();
            ((ISupportInitialize)(this.cboPOSPSCalibrationNumber)).BeginInit();
            this.SuspendLayout();
            // 
            // lblPOSPSProductNumber
            // 
            this.lblPOSPSProductNumber.AutoSize = true;
            this.lblPOSPSProductNumber.Location = new Point(276, 18);
            this.lblPOSPSProductNumber.Name = "lblPOSPSProductNumber";
            this.lblPOSPSProductNumber.Size = new Size(87, 13);
            this.lblPOSPSProductNumber.TabIndex = 0;
            this.lblPOSPSProductNumber.Text = "Product Number:";
            // 
            // lblPOSPSPricePerUnit
            // 
            this.lblPOSPSPricePerUnit.AutoSize = true;
            this.lblPOSPSPricePerUnit.Location = new Point(305, 305);
            this.lblPOSPSPricePerUnit.Name = "lblPOSPSPricePerUnit";
            this.lblPOSPSPricePerUnit.Size = new Size(58, 13);
            this.lblPOSPSPricePerUnit.TabIndex = 1;
            this.lblPOSPSPricePerUnit.Text = "Price/Unit:";
            // 
            // lblPOSPSCashDiscountName
            // 
            this.lblPOSPSCashDiscountName.AutoSize = true;
            this.lblPOSPSCashDiscountName.Location = new Point(253, 227);
            this.lblPOSPSCashDiscountName.Name = "lblPOSPSCashDiscountName";
            this.lblPOSPSCashDiscountName.Size = new Size(110, 13);
            this.lblPOSPSCashDiscountName.TabIndex = 2;
            this.lblPOSPSCashDiscountName.Text = "Cash Discount Name:";
            // 
            // lblPOSPSCashDiscountNumber
            // 
            this.lblPOSPSCashDiscountNumber.AutoSize = true;
            this.lblPOSPSCashDiscountNumber.Location = new Point(244, 202);
            this.lblPOSPSCashDiscountNumber.Name = "lblPOSPSCashDiscountNumber";
            this.lblPOSPSCashDiscountNumber.Size = new Size(119, 13);
            this.lblPOSPSCashDiscountNumber.TabIndex = 3;
            this.lblPOSPSCashDiscountNumber.Text = "Cash Discount Number:";
            // 
            // lblPOSPSTaxCategoryName
            // 
            this.lblPOSPSTaxCategoryName.AutoSize = true;
            this.lblPOSPSTaxCategoryName.Location = new Point(259, 175);
            this.lblPOSPSTaxCategoryName.Name = "lblPOSPSTaxCategoryName";
            this.lblPOSPSTaxCategoryName.Size = new Size(104, 13);
            this.lblPOSPSTaxCategoryName.TabIndex = 4;
            this.lblPOSPSTaxCategoryName.Text = "Tax Category Name:";
            // 
            // lblPOSPSTaxCategoryNumber
            // 
            this.lblPOSPSTaxCategoryNumber.AutoSize = true;
            this.lblPOSPSTaxCategoryNumber.Location = new Point(250, 149);
            this.lblPOSPSTaxCategoryNumber.Name = "lblPOSPSTaxCategoryNumber";
            this.lblPOSPSTaxCategoryNumber.Size = new Size(113, 13);
            this.lblPOSPSTaxCategoryNumber.TabIndex = 5;
            this.lblPOSPSTaxCategoryNumber.Text = "Tax Category Number:";
            // 
            // lblPOSPSCalibrationName
            // 
            this.lblPOSPSCalibrationName.AutoSize = true;
            this.lblPOSPSCalibrationName.Location = new Point(273, 123);
            this.lblPOSPSCalibrationName.Name = "lblPOSPSCalibrationName";
            this.lblPOSPSCalibrationName.Size = new Size(90, 13);
            this.lblPOSPSCalibrationName.TabIndex = 6;
            this.lblPOSPSCalibrationName.Text = "Calibration Name:";
            // 
            // lblPOSPSCalibrationNumber
            // 
            this.lblPOSPSCalibrationNumber.AutoSize = true;
            this.lblPOSPSCalibrationNumber.Location = new Point(264, 97);
            this.lblPOSPSCalibrationNumber.Name = "lblPOSPSCalibrationNumber";
            this.lblPOSPSCalibrationNumber.Size = new Size(99, 13);
            this.lblPOSPSCalibrationNumber.TabIndex = 7;
            this.lblPOSPSCalibrationNumber.Text = "Calibration Number:";
            // 
            // lblPOSPSProductName
            // 
            this.lblPOSPSProductName.AutoSize = true;
            this.lblPOSPSProductName.Location = new Point(285, 71);
            this.lblPOSPSProductName.Name = "lblPOSPSProductName";
            this.lblPOSPSProductName.Size = new Size(78, 13);
            this.lblPOSPSProductName.TabIndex = 8;
            this.lblPOSPSProductName.Text = "Product Name:";
            // 
            // lblPOSPSVolumeDiscountName
            // 
            this.lblPOSPSVolumeDiscountName.AutoSize = true;
            this.lblPOSPSVolumeDiscountName.Location = new Point(242, 279);
            this.lblPOSPSVolumeDiscountName.Name = "lblPOSPSVolumeDiscountName";
            this.lblPOSPSVolumeDiscountName.Size = new Size(121, 13);
            this.lblPOSPSVolumeDiscountName.TabIndex = 9;
            this.lblPOSPSVolumeDiscountName.Text = "Volume Discount Name:";
            // 
            // lblPOSPSVolumeDiscountNumber
            // 
            this.lblPOSPSVolumeDiscountNumber.AutoSize = true;
            this.lblPOSPSVolumeDiscountNumber.Location = new Point(233, 252);
            this.lblPOSPSVolumeDiscountNumber.Name = "lblPOSPSVolumeDiscountNumber";
            this.lblPOSPSVolumeDiscountNumber.Size = new Size(130, 13);
            this.lblPOSPSVolumeDiscountNumber.TabIndex = 10;
            this.lblPOSPSVolumeDiscountNumber.Text = "Volume Discount Number:";
            // 
            // lblPOSPSProductCode
            // 
            this.lblPOSPSProductCode.AutoSize = true;
            this.lblPOSPSProductCode.Location = new Point(288, 45);
            this.lblPOSPSProductCode.Name = "lblPOSPSProductCode";
            this.lblPOSPSProductCode.Size = new Size(75, 13);
            this.lblPOSPSProductCode.TabIndex = 13;
            this.lblPOSPSProductCode.Text = "Product Code:";
            // 
            // txtPOSPSProductCode
            // 
            this.txtPOSPSProductCode.AccessibleName = "Product Code";
            this.txtPOSPSProductCode.Font = new Font("Courier New", 8.25F, FontStyle.Regular, GraphicsUnit.Point, 0);
            this.txtPOSPSProductCode.Location = new Point(366, 42);
            this.txtPOSPSProductCode.MaxLength = 3;
            this.txtPOSPSProductCode.Name = "txtPOSPSProductCode";
            this.txtPOSPSProductCode.Size = new Size(70, 20);
            this.txtPOSPSProductCode.TabIndex = 1;
            // 
            // txtPOSPSProductName
            // 
            this.txtPOSPSProductName.AccessibleName = "Product Name";
            this.txtPOSPSProductName.Font = new Font("Courier New", 8.25F, FontStyle.Regular, GraphicsUnit.Point, 0);
            this.txtPOSPSProductName.Location = new Point(366, 68);
            this.txtPOSPSProductName.MaxLength = 25;
            this.txtPOSPSProductName.Name = "txtPOSPSProductName";
            this.txtPOSPSProductName.Size = new Size(197, 20);
            this.txtPOSPSProductName.TabIndex = 2;
            // 
            // txtPOSPSCalibrationName
            // 
            this.txtPOSPSCalibrationName.AccessibleName = "Calibration Name";
            this.txtPOSPSCalibrationName.Font = new Font("Courier New", 8.25F, FontStyle.Regular, GraphicsUnit.Point, 0);
            this.txtPOSPSCalibrationName.Location = new Point(366, 120);
            this.txtPOSPSCalibrationName.Name = "txtPOSPSCalibrationName";
            this.txtPOSPSCalibrationName.ReadOnly = true;
            this.txtPOSPSCalibrationName.Size = new Size(197, 20);
            this.txtPOSPSCalibrationName.TabIndex = 4;
            this.txtPOSPSCalibrationName.TabStop = false;
            // 
            // txtPOSPSTaxCategoryName
            // 
            this.txtPOSPSTaxCategoryName.AccessibleName = "Tax Category Name";
            this.txtPOSPSTaxCategoryName.Font = new Font("Courier New", 8.25F, FontStyle.Regular, GraphicsUnit.Point, 0);
            this.txtPOSPSTaxCategoryName.Location = new Point(366, 172);
            this.txtPOSPSTaxCategoryName.Name = "txtPOSPSTaxCategoryName";
            this.txtPOSPSTaxCategoryName.ReadOnly = true;
            this.txtPOSPSTaxCategoryName.Size = new Size(197, 20);
            this.txtPOSPSTaxCategoryName.TabIndex = 6;
            this.txtPOSPSTaxCategoryName.TabStop = false;
            // 
            // txtPOSPSCashDiscountName
            // 
            this.txtPOSPSCashDiscountName.AccessibleName = "Cash Discount Name";
            this.txtPOSPSCashDiscountName.Font = new Font("Courier New", 8.25F, FontStyle.Regular, GraphicsUnit.Point, 0);
            this.txtPOSPSCashDiscountName.Location = new Point(366, 224);
            this.txtPOSPSCashDiscountName.Name = "txtPOSPSCashDiscountName";
            this.txtPOSPSCashDiscountName.ReadOnly = true;
            this.txtPOSPSCashDiscountName.Size = new Size(197, 20);
            this.txtPOSPSCashDiscountName.TabIndex = 8;
            this.txtPOSPSCashDiscountName.TabStop = false;
            // 
            // txtPOSPSVolumeDiscountName
            // 
            this.txtPOSPSVolumeDiscountName.AccessibleName = "Volume Discount Name";
            this.txtPOSPSVolumeDiscountName.Font = new Font("Courier New", 8.25F, FontStyle.Regular, GraphicsUnit.Point, 0);
            this.txtPOSPSVolumeDiscountName.Location = new Point(366, 276);
            this.txtPOSPSVolumeDiscountName.Name = "txtPOSPSVolumeDiscountName";
            this.txtPOSPSVolumeDiscountName.ReadOnly = true;
            this.txtPOSPSVolumeDiscountName.Size = new Size(197, 20);
            this.txtPOSPSVolumeDiscountName.TabIndex = 10;
            this.txtPOSPSVolumeDiscountName.TabStop = false;
            // 
            // txtPOSPSPricePerUnit
            // 
            this.txtPOSPSPricePerUnit.AccessibleName = "Price/Unit";
            this.txtPOSPSPricePerUnit.Font = new Font("Courier New", 8.25F, FontStyle.Regular, GraphicsUnit.Point, 0);
            this.txtPOSPSPricePerUnit.Location = new Point(366, 302);
            this.txtPOSPSPricePerUnit.MaxLength = 10;
            this.txtPOSPSPricePerUnit.Name = "txtPOSPSPricePerUnit";
            this.txtPOSPSPricePerUnit.Size = new Size(70, 20);
            this.txtPOSPSPricePerUnit.TabIndex = 11;
            // 
            // btnPOSPSCancel
            // 
            this.btnPOSPSCancel.Location = new Point(592, 417);
            this.btnPOSPSCancel.Name = "btnPOSPSCancel";
            this.btnPOSPSCancel.Size = new Size(84, 23);
            this.btnPOSPSCancel.TabIndex = 12;
            this.btnPOSPSCancel.Text = "Restore";
            this.btnPOSPSCancel.UseVisualStyleBackColor = true;
            this.btnPOSPSCancel.Click += new EventHandler(this.btnPOSPSCancel_Click);
            // 
            // cboPOSProductNumber
            // 
            this.cboPOSProductNumber.AccessibleName = "Product Number";
            this.cboPOSProductNumber.AddItemSeparator = ';';
            this.cboPOSProductNumber.AllowColMove = false;
            this.cboPOSProductNumber.AlternatingRows = true;
            this.cboPOSProductNumber.AutoSize = false;
            this.cboPOSProductNumber.Caption = "";
            this.cboPOSProductNumber.CaptionHeight = 17;
            this.cboPOSProductNumber.CharacterCasing = CharacterCasing.Normal;
            this.cboPOSProductNumber.ColumnCaptionHeight = 17;
            this.cboPOSProductNumber.ColumnFooterHeight = 17;
            this.cboPOSProductNumber.ColumnHeaders = false;
            this.cboPOSProductNumber.ColumnWidth = 100;
            this.cboPOSProductNumber.ComboStyle = ComboStyleEnum.DropdownList;
            this.cboPOSProductNumber.ContentHeight = 15;
            this.cboPOSProductNumber.DataMode = DataModeEnum.AddItem;
            this.cboPOSProductNumber.DeadAreaBackColor = Color.Empty;
            this.cboPOSProductNumber.DefColWidth = 20;
            this.cboPOSProductNumber.DropdownPosition = DropdownPositionEnum.LeftDown;
            this.cboPOSProductNumber.EditorBackColor = SystemColors.Window;
            this.cboPOSProductNumber.EditorFont = new Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, 0);
            this.cboPOSProductNumber.EditorForeColor = SystemColors.WindowText;
            this.cboPOSProductNumber.EditorHeight = 15;
            this.cboPOSProductNumber.Font = new Font("Courier New", 8.25F, FontStyle.Regular, GraphicsUnit.Point, 0);
            this.cboPOSProductNumber.Images.Add((Image)resources.GetObject("cboPOSProductNumber.Images"));
            this.cboPOSProductNumber.ItemHeight = 15;
            this.cboPOSProductNumber.Location = new Point(366, 15);
            this.cboPOSProductNumber.MatchEntryTimeout = 2000;
            this.cboPOSProductNumber.MaxDropDownItems = 10;
            this.cboPOSProductNumber.MaxLength = 32767;
            this.cboPOSProductNumber.MouseCursor = Cursors.Default;
            this.cboPOSProductNumber.Name = "cboPOSProductNumber";
            this.cboPOSProductNumber.RowSubDividerColor = Color.DarkGray;
            this.cboPOSProductNumber.Size = new Size(54, 21);
            this.cboPOSProductNumber.TabIndex = 0;
            this.cboPOSProductNumber.SelChange += new CancelEventHandler(this.cboPOSProductNumber_SelChange);
            this.cboPOSProductNumber.BeforeOpen += new CancelEventHandler(this.cboPOSProductNumber_BeforeOpen);
            this.cboPOSProductNumber.PropBag = resources.GetString("cboPOSProductNumber.PropBag");
            // 
            // cboPOSPSVolumeDiscountNumber
            // 
            this.cboPOSPSVolumeDiscountNumber.AccessibleName = "Volume Discount Number";
            this.cboPOSPSVolumeDiscountNumber.AddItemSeparator = ';';
            this.cboPOSPSVolumeDiscountNumber.AlternatingRows = true;
            this.cboPOSPSVolumeDiscountNumber.AutoSize = false;
            this.cboPOSPSVolumeDiscountNumber.Caption = "";
            this.cboPOSPSVolumeDiscountNumber.CaptionHeight = 17;
            this.cboPOSPSVolumeDiscountNumber.CharacterCasing = CharacterCasing.Normal;
            this.cboPOSPSVolumeDiscountNumber.ColumnCaptionHeight = 17;
            this.cboPOSPSVolumeDiscountNumber.ColumnFooterHeight = 17;
            this.cboPOSPSVolumeDiscountNumber.ColumnHeaders = false;
            this.cboPOSPSVolumeDiscountNumber.ComboStyle = ComboStyleEnum.DropdownList;
            this.cboPOSPSVolumeDiscountNumber.ContentHeight = 15;
            this.cboPOSPSVolumeDiscountNumber.DataMode = DataModeEnum.AddItem;
            this.cboPOSPSVolumeDiscountNumber.DeadAreaBackColor = Color.Empty;
            this.cboPOSPSVolumeDiscountNumber.DefColWidth = 20;
            this.cboPOSPSVolumeDiscountNumber.EditorBackColor = SystemColors.Window;
            this.cboPOSPSVolumeDiscountNumber.EditorFont = new Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, 0);
            this.cboPOSPSVolumeDiscountNumber.EditorForeColor = SystemColors.WindowText;
            this.cboPOSPSVolumeDiscountNumber.EditorHeight = 15;
            this.cboPOSPSVolumeDiscountNumber.Font = new Font("Courier New", 8.25F, FontStyle.Regular, GraphicsUnit.Point, 0);
            this.cboPOSPSVolumeDiscountNumber.Images.Add((Image)resources.GetObject("cboPOSPSVolumeDiscountNumber.Images"));
            this.cboPOSPSVolumeDiscountNumber.ItemHeight = 15;
            this.cboPOSPSVolumeDiscountNumber.Location = new Point(366, 249);
            this.cboPOSPSVolumeDiscountNumber.MatchEntryTimeout = 2000;
            this.cboPOSPSVolumeDiscountNumber.MaxDropDownItems = 10;
            this.cboPOSPSVolumeDiscountNumber.MaxLength = 32767;
            this.cboPOSPSVolumeDiscountNumber.MouseCursor = Cursors.Default;
            this.cboPOSPSVolumeDiscountNumber.Name = "cboPOSPSVolumeDiscountNumber";
            this.cboPOSPSVolumeDiscountNumber.RowSubDividerColor = Color.DarkGray;
            this.cboPOSPSVolumeDiscountNumber.Size = new Size(47, 21);
            this.cboPOSPSVolumeDiscountNumber.TabIndex = 9;
            this.cboPOSPSVolumeDiscountNumber.PropBag = resources.GetString("cboPOSPSVolumeDiscountNumber.PropBag");
            // 
            // cboPOSPSCashDiscountNumber
            // 
            this.cboPOSPSCashDiscountNumber.AccessibleName = "Cash Discount Number";
            this.cboPOSPSCashDiscountNumber.AddItemSeparator = ';';
            this.cboPOSPSCashDiscountNumber.AlternatingRows = true;
            this.cboPOSPSCashDiscountNumber.AutoSize = false;
            this.cboPOSPSCashDiscountNumber.Caption = "";
            this.cboPOSPSCashDiscountNumber.CaptionHeight = 17;
            this.cboPOSPSCashDiscountNumber.CharacterCasing = CharacterCasing.Normal;
            this.cboPOSPSCashDiscountNumber.ColumnCaptionHeight = 17;
            this.cboPOSPSCashDiscountNumber.ColumnFooterHeight = 17;
            this.cboPOSPSCashDiscountNumber.ColumnHeaders = false;
            this.cboPOSPSCashDiscountNumber.ComboStyle = ComboStyleEnum.DropdownList;
            this.cboPOSPSCashDiscountNumber.ContentHeight = 15;
            this.cboPOSPSCashDiscountNumber.DataMode = DataModeEnum.AddItem;
            this.cboPOSPSCashDiscountNumber.DeadAreaBackColor = Color.Empty;
            this.cboPOSPSCashDiscountNumber.DefColWidth = 20;
            this.cboPOSPSCashDiscountNumber.EditorBackColor = SystemColors.Window;
            this.cboPOSPSCashDiscountNumber.EditorFont = new Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, 0);
            this.cboPOSPSCashDiscountNumber.EditorForeColor = SystemColors.WindowText;
            this.cboPOSPSCashDiscountNumber.EditorHeight = 15;
            this.cboPOSPSCashDiscountNumber.Font = new Font("Courier New", 8.25F, FontStyle.Regular, GraphicsUnit.Point, 0);
            this.cboPOSPSCashDiscountNumber.Images.Add((Image)resources.GetObject("cboPOSPSCashDiscountNumber.Images"));
            this.cboPOSPSCashDiscountNumber.ItemHeight = 15;
            this.cboPOSPSCashDiscountNumber.Location = new Point(366, 198);
            this.cboPOSPSCashDiscountNumber.MatchEntryTimeout = 2000;
            this.cboPOSPSCashDiscountNumber.MaxDropDownItems = 10;
            this.cboPOSPSCashDiscountNumber.MaxLength = 32767;
            this.cboPOSPSCashDiscountNumber.MouseCursor = Cursors.Default;
            this.cboPOSPSCashDiscountNumber.Name = "cboPOSPSCashDiscountNumber";
            this.cboPOSPSCashDiscountNumber.RowSubDividerColor = Color.DarkGray;
            this.cboPOSPSCashDiscountNumber.Size = new Size(47, 21);
            this.cboPOSPSCashDiscountNumber.TabIndex = 7;
            this.cboPOSPSCashDiscountNumber.PropBag = resources.GetString("cboPOSPSCashDiscountNumber.PropBag");
            // 
            // cboPOSPSTaxCategoryNumber
            // 
            this.cboPOSPSTaxCategoryNumber.AccessibleName = "Tax Category Number";
            this.cboPOSPSTaxCategoryNumber.AddItemSeparator = ';';
            this.cboPOSPSTaxCategoryNumber.AlternatingRows = true;
            this.cboPOSPSTaxCategoryNumber.AutoSize = false;
            this.cboPOSPSTaxCategoryNumber.Caption = "";
            this.cboPOSPSTaxCategoryNumber.CaptionHeight = 17;
            this.cboPOSPSTaxCategoryNumber.CharacterCasing = CharacterCasing.Normal;
            this.cboPOSPSTaxCategoryNumber.ColumnCaptionHeight = 17;
            this.cboPOSPSTaxCategoryNumber.ColumnFooterHeight = 17;
            this.cboPOSPSTaxCategoryNumber.ColumnHeaders = false;
            this.cboPOSPSTaxCategoryNumber.ComboStyle = ComboStyleEnum.DropdownList;
            this.cboPOSPSTaxCategoryNumber.ContentHeight = 15;
            this.cboPOSPSTaxCategoryNumber.DataMode = DataModeEnum.AddItem;
            this.cboPOSPSTaxCategoryNumber.DeadAreaBackColor = Color.Empty;
            this.cboPOSPSTaxCategoryNumber.DefColWidth = 20;
            this.cboPOSPSTaxCategoryNumber.EditorBackColor = SystemColors.Window;
            this.cboPOSPSTaxCategoryNumber.EditorFont = new Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, 0);
            this.cboPOSPSTaxCategoryNumber.EditorForeColor = SystemColors.WindowText;
            this.cboPOSPSTaxCategoryNumber.EditorHeight = 15;
            this.cboPOSPSTaxCategoryNumber.Font = new Font("Courier New", 8.25F, FontStyle.Regular, GraphicsUnit.Point, 0);
            this.cboPOSPSTaxCategoryNumber.Images.Add((Image)resources.GetObject("cboPOSPSTaxCategoryNumber.Images"));
            this.cboPOSPSTaxCategoryNumber.ItemHeight = 15;
            this.cboPOSPSTaxCategoryNumber.Location = new Point(366, 145);
            this.cboPOSPSTaxCategoryNumber.MatchEntryTimeout = 2000;
            this.cboPOSPSTaxCategoryNumber.MaxDropDownItems = 10;
            this.cboPOSPSTaxCategoryNumber.MaxLength = 32767;
            this.cboPOSPSTaxCategoryNumber.MouseCursor = Cursors.Default;
            this.cboPOSPSTaxCategoryNumber.Name = "cboPOSPSTaxCategoryNumber";
            this.cboPOSPSTaxCategoryNumber.RowSubDividerColor = Color.DarkGray;
            this.cboPOSPSTaxCategoryNumber.Size = new Size(47, 21);
            this.cboPOSPSTaxCategoryNumber.TabIndex = 5;
            this.cboPOSPSTaxCategoryNumber.PropBag = resources.GetString("cboPOSPSTaxCategoryNumber.PropBag");
            // 
            // cboPOSPSCalibrationNumber
            // 
            this.cboPOSPSCalibrationNumber.AccessibleName = "Calibration Number";
            this.cboPOSPSCalibrationNumber.AddItemSeparator = ';';
            this.cboPOSPSCalibrationNumber.AlternatingRows = true;
            this.cboPOSPSCalibrationNumber.AutoSize = false;
            this.cboPOSPSCalibrationNumber.Caption = "";
            this.cboPOSPSCalibrationNumber.CaptionHeight = 17;
            this.cboPOSPSCalibrationNumber.CharacterCasing = CharacterCasing.Normal;
            this.cboPOSPSCalibrationNumber.ColumnCaptionHeight = 17;
            this.cboPOSPSCalibrationNumber.ColumnFooterHeight = 17;
            this.cboPOSPSCalibrationNumber.ColumnHeaders = false;
            this.cboPOSPSCalibrationNumber.ComboStyle = ComboStyleEnum.DropdownList;
            this.cboPOSPSCalibrationNumber.ContentHeight = 15;
            this.cboPOSPSCalibrationNumber.DataMode = DataModeEnum.AddItem;
            this.cboPOSPSCalibrationNumber.DeadAreaBackColor = Color.Empty;
            this.cboPOSPSCalibrationNumber.DefColWidth = 20;
            this.cboPOSPSCalibrationNumber.EditorBackColor = SystemColors.Window;
            this.cboPOSPSCalibrationNumber.EditorFont = new Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, 0);
            this.cboPOSPSCalibrationNumber.EditorForeColor = SystemColors.WindowText;
            this.cboPOSPSCalibrationNumber.EditorHeight = 15;
            this.cboPOSPSCalibrationNumber.Font = new Font("Courier New", 8.25F, FontStyle.Regular, GraphicsUnit.Point, 0);
            this.cboPOSPSCalibrationNumber.Images.Add((Image)resources.GetObject("cboPOSPSCalibrationNumber.Images"));
            this.cboPOSPSCalibrationNumber.ItemHeight = 15;
            this.cboPOSPSCalibrationNumber.Location = new Point(366, 93);
            this.cboPOSPSCalibrationNumber.MatchEntryTimeout = 2000;
            this.cboPOSPSCalibrationNumber.MaxDropDownItems = 10;
            this.cboPOSPSCalibrationNumber.MaxLength = 32767;
            this.cboPOSPSCalibrationNumber.MouseCursor = Cursors.Default;
            this.cboPOSPSCalibrationNumber.Name = "cboPOSPSCalibrationNumber";
            this.cboPOSPSCalibrationNumber.RowSubDividerColor = Color.DarkGray;
            this.cboPOSPSCalibrationNumber.Size = new Size(47, 21);
            this.cboPOSPSCalibrationNumber.TabIndex = 3;
            this.cboPOSPSCalibrationNumber.PropBag = resources.GetString("cboPOSPSCalibrationNumber.PropBag");
            // 
            // btnPOSPSApplyToLCR
            // 
            this.btnPOSPSApplyToLCR.Location = new Point(682, 417);
            this.btnPOSPSApplyToLCR.Name = "btnPOSPSApplyToLCR";
            this.btnPOSPSApplyToLCR.Size = new Size(84, 23);
            this.btnPOSPSApplyToLCR.TabIndex = 13;
            this.btnPOSPSApplyToLCR.Text = "Apply To LCR";
            this.ttpPOSProduct.SetToolTip(this.btnPOSPSApplyToLCR, "Save field values on this window to LCR");
            this.btnPOSPSApplyToLCR.UseVisualStyleBackColor = true;
            this.btnPOSPSApplyToLCR.Click += new EventHandler(this.btnPOSPSApplyToLCR_Click);
            // 
            // uclPOSProductSetupDetail
            // 
            this.AutoScaleDimensions = new SizeF(6F, 13F);
            this.AutoScaleMode = AutoScaleMode.Font;
            this.Controls.Add(this.btnPOSPSApplyToLCR);
            this.Controls.Add(this.cboPOSPSCalibrationNumber);
            this.Controls.Add(this.cboPOSPSTaxCategoryNumber);
            this.Controls.Add(this.cboPOSPSCashDiscountNumber);
            this.Controls.Add(this.cboPOSPSVolumeDiscountNumber);
            this.Controls.Add(this.cboPOSProductNumber);
            this.Controls.Add(this.btnPOSPSCancel);
            this.Controls.Add(this.txtPOSPSPricePerUnit);
            this.Controls.Add(this.txtPOSPSVolumeDiscountName);
            this.Controls.Add(this.txtPOSPSCashDiscountName);
            this.Controls.Add(this.txtPOSPSTaxCategoryName);
            this.Controls.Add(this.txtPOSPSCalibrationName);
            this.Controls.Add(this.txtPOSPSProductName);
            this.Controls.Add(this.txtPOSPSProductCode);
            this.Controls.Add(this.lblPOSPSProductCode);
            this.Controls.Add(this.lblPOSPSVolumeDiscountNumber);
            this.Controls.Add(this.lblPOSPSVolumeDiscountName);
            this.Controls.Add(this.lblPOSPSProductName);
            this.Controls.Add(this.lblPOSPSCalibrationNumber);
            this.Controls.Add(this.lblPOSPSCalibrationName);
            this.Controls.Add(this.lblPOSPSTaxCategoryNumber);
            this.Controls.Add(this.lblPOSPSTaxCategoryName);
            this.Controls.Add(this.lblPOSPSCashDiscountNumber);
            this.Controls.Add(this.lblPOSPSCashDiscountName);
            this.Controls.Add(this.lblPOSPSPricePerUnit);
            this.Controls.Add(this.lblPOSPSProductNumber);
            this.Name = "uclPOSProductSetupDetail";
            this.Size = new Size(769, 443);
            ((ISupportInitialize)(this.cboPOSProductNumber)).EndInit();
            ((ISupportInitialize)(this.cboPOSPSVolumeDiscountNumber)).EndInit();
            ((ISupportInitialize)(this.cboPOSPSCashDiscountNumber)).EndInit();
            ((ISupportInitialize)(this.cboPOSPSTaxCategoryNumber)).EndInit();
            ((ISupportInitialize)(this.cboPOSPSCalibrationNumber)).EndInit();
            this.ResumeLayout(false);
            this.PerformLayout();
        }

        #endregion Component Designer generated code

        #region Window event handlers

        /////////////
        // Methods //
        /////////////
        #region POS Product

        private void btnPOSPSCancel_Click(object sender, EventArgs e)
        {

            try
            {
                _log.Debug("START: btnPOSPSCancel_Click");

                // The action runs only when the button holds focus, so a Click raised while focus
                // is elsewhere does nothing.
                if (btnPOSPSCancel.Focused)
                {
                    // The true argument is passed on to ConfigurationClear listeners. Clear then
                    // refills the fields from the configuration and resolves the linked names
                    // again.
                    Clear(true);
                }
            }

            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }

            finally
            {
                _log.Debug("END: btnPOSPSCancel_Click");
            }
        }

        private void btnPOSPSApplyToLCR_Click(object sender, EventArgs e)
        {

            try
            {
                _log.Debug("START: btnPOSPSApplyToLCR_Click");

                // The action runs only when the button holds focus, as with Restore.
                if (btnPOSPSApplyToLCR.Focused)
                {
                    // Save writes only when connected; when it is not, the click has no visible
                    // effect.
                    Save();
                }
            }

            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }

            finally
            {
                _log.Debug("END: btnPOSPSApplyToLCR_Click");
            }
        }
        #endregion POS Product
        #endregion Windows event handlers


        #region Channel Parameters

        #region Line Function Map

        /// <summary>
        /// Rebuilds the product list every time the dropdown opens, so names and codes changed
        /// elsewhere show up. The current selection is read before the rebuild and put back after
        /// it.
        /// </summary>
        private void cboPOSProductNumber_BeforeOpen(object sender, CancelEventArgs e)
        {

            byte bytCtr = 0;
            string strComboValues = "";
            string strID = "";
            string strDesc = "";
            string strCode = "";

            try
            {
                _log.Debug("START: cboPOSProductNumber_BeforeOpen");

                // The start and success messages are raised only when connected, although the list
                // is built from the configuration either way.
                if (clsVariablesCS._clsLCRComm.IsConnected)
                {
                    UpdateStatus?.Invoke("Retrieving POS product summary...", true, false, false);
                }

                // Save current value so it can be restored after the items are loaded
                strID = cboPOSProductNumber.Text;

                // Set values for POS product number selection list
                cboPOSProductNumber.ClearItems();
                // Each row is "number;name;code", split into columns on the combo's ';'
                // AddItemSeparator. The byte counter stops at 101, well within its range.
                for (bytCtr = 1; bytCtr <= 100; bytCtr++)
                {

                    strComboValues = "";

                    strComboValues = bytCtr.ToString();

                    // The name lookup and the code lookup differ only in the field and the third
                    // flag. For example, product 5 with the name PUMP and the code 42 becomes the
                    // row 5;PUMP;42, which shows as the #, Name and Code columns set up below.
                    strDesc = clsVariables._clsConfiguration.POSProductFieldLookup(bytCtr.ToString(), clsLCPAPI.LCR_FIELDS.FIELD_ntrans_POSProduct_u8_Name, true, false);
                    strComboValues = strComboValues + ";" + strDesc;

                    strCode = clsVariables._clsConfiguration.POSProductFieldLookup(bytCtr.ToString(), clsLCPAPI.LCR_FIELDS.FIELD_ntrans_POSProduct_u32_ProductCode, false, false);
                    strComboValues = strComboValues + ";" + strCode;

                    cboPOSProductNumber.AddItem(strComboValues);
                }

                // Clear product config fields
                clsVariablesCS._clsLCRComm.LCPSetField(clsLCPAPI.LCR_FIELDS.FIELD_ntrans_POSProduct_u16_ID, "0");
                // Like the ID write above, these three writes are made whether or not IsConnected
                // is true, and their results are not checked. In SelChange, by contrast, a failed
                // ID write stops the handler.
                clsVariablesCS._clsLCRComm.LCPSetField(clsLCPAPI.LCR_FIELDS.FIELD_ntrans_POSProduct_u16_TaxCategoryID, "0");
                clsVariablesCS._clsLCRComm.LCPSetField(clsLCPAPI.LCR_FIELDS.FIELD_ntrans_POSProduct_u16_VolumeDiscountID, "0");
                clsVariablesCS._clsLCRComm.LCPSetField(clsLCPAPI.LCR_FIELDS.FIELD_ntrans_POSProduct_u16_CashDiscountID, "0");

                // Configure combo list
                cboPOSProductNumber.DropDownWidth = 240;
                // The three column widths set below add up to 215 out of this 240 width: 30 for
                // the number, 125 for the name and 60 for the code.
                cboPOSProductNumber.ExtendRightColumn = true;
                cboPOSProductNumber.MaxDropDownItems = 20;

                // Make list look pretty
                cboPOSProductNumber.ColumnHeaders = true;
                // Indexes 0, 1 and 2 match the number, name and code parts that each row was split
                // into on the ';' separator.
                cboPOSProductNumber.Columns[0].Caption = "#";
                cboPOSProductNumber.Splits[0].DisplayColumns[0].Width = 30;
                cboPOSProductNumber.Splits[0].DisplayColumns[0].HeadingStyle.HorizontalAlignment = AlignHorzEnum.Center;
                cboPOSProductNumber.Splits[0].DisplayColumns[0].Style.HorizontalAlignment = AlignHorzEnum.Near;

                cboPOSProductNumber.Columns[1].Caption = "Name";
                cboPOSProductNumber.Splits[0].DisplayColumns[1].Width = 125;
                cboPOSProductNumber.Splits[0].DisplayColumns[1].HeadingStyle.HorizontalAlignment = AlignHorzEnum.Center;
                cboPOSProductNumber.Splits[0].DisplayColumns[1].Style.HorizontalAlignment = AlignHorzEnum.Near;

                cboPOSProductNumber.Columns[2].Caption = "Code";
                cboPOSProductNumber.Splits[0].DisplayColumns[2].Width = 60;
                cboPOSProductNumber.Splits[0].DisplayColumns[2].HeadingStyle.HorizontalAlignment = AlignHorzEnum.Center;
                cboPOSProductNumber.Splits[0].DisplayColumns[2].Style.HorizontalAlignment = AlignHorzEnum.Near;

                // Restore original selection since it was lost when we loaded items
                _blnDoNotReload = true;
                cboPOSProductNumber.Text = strID;
                clsVariables._clsConfiguration.POSProductFieldLookup(strID, clsLCPAPI.LCR_FIELDS.FIELD_ntrans_POSProduct_u8_VolumeDiscount_Name, true, false);
                _blnDoNotReload = false;

                if (clsVariablesCS._clsLCRComm.IsConnected)
                {
                    UpdateStatus?.Invoke("POS product summary retrieved successfully", false, false, false);
                }
            }

            catch (Exception ex)
            {
                // This failure message is raised whether or not the link is connected, unlike the
                // start and success messages, and its last flag is true.
                UpdateStatus?.Invoke("Failed to retrieve POS product summary", false, false, true);
                _log.ErrorException(ex.Message, ex);
            }

            finally
            {
                _log.Debug("END: cboPOSProductNumber_BeforeOpen");
            }

        }



        /// <summary>
        /// Handles a newly chosen product number. It records the number in the configuration and
        /// clears the fields, then either reads the product from the LCR or fills it from the
        /// configuration. Finally it resolves the four linked names.
        /// </summary>
        private void cboPOSProductNumber_SelChange(object sender, CancelEventArgs e)
        {

            String strID = "";

            try
            {
                _log.Debug("START: cboPOSProductNumber_SelChange");

                // This returns at once while code elsewhere changes the selection itself, such as
                // the restore in BeforeOpen.
                if (_blnDoNotReload == true)
                {
                    return;
                }

                // The list stays empty until BeforeOpen first fills it, so a change before that is
                // ignored.
                if (cboPOSProductNumber.ListCount == 0)
                {
                    return;
                }

                // WillChangeToText holds the pending selection. When it is empty the current Text
                // is used instead, and the handler stops if both are empty.
                if (cboPOSProductNumber.WillChangeToText == "")
                {
                    if (cboPOSProductNumber.Text == "")
                    {
                        return;
                    }
                    strID = cboPOSProductNumber.Text;
                }
                else
                {
                    strID = cboPOSProductNumber.WillChangeToText;
                }

                // Convert.ToInt32 throws on text that is not a number. The catch logs it and the
                // fields are left as they were.
                clsVariables._clsConfiguration.POSProductNumber = Convert.ToInt32(strID);

                // Outside a retrieve, the previous product's values are wiped before the new
                // product's values load, so no stale field survives a failed read.
                if (_blnRetrievingData == false)
                {
                    // _blnDoNotReload makes re-entrant SelChange calls return at once while the
                    // fields are cleared and refilled.
                    _blnDoNotReload = true;
                    ClearFields(this.Controls);
                    _blnDoNotReload = false;
                }

                if (clsVariablesCS._clsLCRComm.IsConnected)
                {
                    // The product ID is set in the register before reading, so the read returns
                    // that product's values. If the set fails, the fields stay cleared and nothing
                    // is read.
                    if (clsVariablesCS._clsLCRComm.LCPSetField(clsLCPAPI.LCR_FIELDS.FIELD_ntrans_POSProduct_u16_ID, strID) == false)
                    {
                        UpdateStatus?.Invoke("Could not set POS product ID in LCR", false, false, true);
                        return;
                    }

                    // While RetrieveDataFromLCR is running it clears and reads the fields itself,
                    // so this handler only sets the ID and skips the second read.
                    if (_blnRetrievingData == false)
                    {
                        _blnDoNotReload = true;
                        // During SelChange the combo still shows the previous number.
                        // RetrieveDataFromLCR converts cboPOSProductNumber.Text into
                        // POSProductNumber after a good read, so the new number is put into the
                        // combo first.
                        cboPOSProductNumber.Text = strID;
                        RetrieveDataFromLCR(this.Controls);
                        // The names are resolved after the read, so they follow the calibration,
                        // tax and discount numbers that were just loaded.
                        LoadProductSetupData();
                        _blnDoNotReload = false;
                    }
                }
                else
                {
                    // Setting the combo Text below happens under _blnDoNotReload, so it does not
                    // re-enter this handler.
                    _blnDoNotReload = true;
                    // POSProductNumber was assigned above, before this fill from the configuration
                    // runs.
                    clsVariables._clsConfiguration.PopulateFieldData(this.Controls);
                    // The product number is put back into the combo after the configuration fills
                    // the fields.
                    cboPOSProductNumber.Text = clsVariables._clsConfiguration.POSProductNumber.ToString();
                    LoadProductSetupData();
                    _blnDoNotReload = false;
                }

            }

            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }

            finally
            {
                _log.Debug("END: cboPOSProductNumber_SelChange");
            }
        }

        /// <summary>
        /// This is one of four handlers with the same shape for the linked combos. Each takes the
        /// pending text, or else the current text, as the ID and shows the matching name from the
        /// configuration.
        /// </summary>
        private void cboPOSPSCalibrationNumber_SelChange(object sender, CancelEventArgs e)
        {

            String strID = "";
            C1Combo oCombo;

            try
            {
                _log.Debug("START: cboPOSPSCalibrationNumber_SelChange");

                // The sender is cast instead of using the field. A sender of another type makes
                // the cast throw, and the catch logs it.
                oCombo = (C1Combo)sender;

                if (oCombo.ListCount == 0)
                {
                    return;
                }

                // For example, choosing 3 from a combo that shows 1 gives WillChangeToText "3", so
                // the name for 3 is shown and not the name for 1.
                if (oCombo.WillChangeToText == "")
                {
                    if (oCombo.Text == "")
                    {
                        return;
                    }
                    strID = oCombo.Text;
                }
                else
                {
                    strID = oCombo.WillChangeToText;
                }

                // The name is blanked first, so a lookup that throws leaves it empty instead of
                // showing the previously linked name.
                txtPOSPSCalibrationName.Text = "";
                txtPOSPSCalibrationName.Text = clsVariables._clsConfiguration.CalibrationFieldLookup(strID, clsLCPAPI.LCR_FIELDS.FIELD_nconfig_Cal_u8_CalibrationName, true, true);
            }

            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }

            finally
            {
                _log.Debug("END: cboPOSPSCalibrationNumber_SelChange");
            }
        }

        /// <summary>
        /// Same shape as the calibration handler, but it looks up the cash discount name.
        /// </summary>
        private void cboPOSPSCashDiscountNumber_SelChange(object sender, CancelEventArgs e)
        {

            String strID = "";
            C1Combo oCombo;

            try
            {
                _log.Debug("START: cboPOSPSCashDiscountNumber_SelChange");

                oCombo = (C1Combo)sender;

                if (oCombo.ListCount == 0)
                {
                    return;
                }

                if (oCombo.WillChangeToText == "")
                {
                    if (oCombo.Text == "")
                    {
                        return;
                    }
                    strID = oCombo.Text;
                }
                else
                {
                    strID = oCombo.WillChangeToText;
                }

                // The name is blanked first, so a lookup that throws leaves it empty.
                txtPOSPSCashDiscountName.Text = "";
                txtPOSPSCashDiscountName.Text = clsVariables._clsConfiguration.POSCashDiscountFieldLookup(strID, clsLCPAPI.LCR_FIELDS.FIELD_ntrans_POSCashDiscount_u8_Name, true, true);
            }

            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }

            finally
            {
                _log.Debug("END: cboPOSPSCashDiscountNumber_SelChange");
            }
        }

        /// <summary>
        /// Same shape as the calibration handler, but it looks up the tax category name.
        /// </summary>
        private void cboPOSPSTaxCategoryNumber_SelChange(object sender, CancelEventArgs e)
        {

            String strID = "";
            C1Combo oCombo;

            try
            {
                _log.Debug("START: cboPOSPSTaxCategoryNumber_SelChange");

                oCombo = (C1Combo)sender;

                if (oCombo.ListCount == 0)
                {
                    return;
                }

                if (oCombo.WillChangeToText == "")
                {
                    if (oCombo.Text == "")
                    {
                        return;
                    }
                    strID = oCombo.Text;
                }
                else
                {
                    strID = oCombo.WillChangeToText;
                }

                // The name is blanked first, so a lookup that throws leaves it empty.
                txtPOSPSTaxCategoryName.Text = "";
                txtPOSPSTaxCategoryName.Text = clsVariables._clsConfiguration.POSTaxCategoryFieldLookup(strID, clsLCPAPI.LCR_FIELDS.FIELD_ntrans_POSTaxCategory_u8_Name, true, true);
            }

            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }

            finally
            {
                _log.Debug("END: cboPOSPSTaxCategoryNumber_SelChange");
            }
        }

        /// <summary>
        /// Same shape as the calibration handler, but it looks up the volume discount name.
        /// </summary>
        private void cboPOSPSVolumeDiscountNumber_SelChange(object sender, CancelEventArgs e)
        {

            String strID = "";
            C1Combo oCombo;

            try
            {
                _log.Debug("START: cboPOSPSVolumeDiscountNumber_SelChange");

                oCombo = (C1Combo)sender;

                if (oCombo.ListCount == 0)
                {
                    return;
                }

                if (oCombo.WillChangeToText == "")
                {
                    if (oCombo.Text == "")
                    {
                        return;
                    }
                    strID = oCombo.Text;
                }
                else
                {
                    strID = oCombo.WillChangeToText;
                }

                // The name is blanked first, so a lookup that throws leaves it empty.
                txtPOSPSVolumeDiscountName.Text = "";
                txtPOSPSVolumeDiscountName.Text = clsVariables._clsConfiguration.POSVolumeDiscountFieldLookup(strID, clsLCPAPI.LCR_FIELDS.FIELD_ntrans_POSProduct_u8_VolumeDiscount_Name, true, true);
            }

            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }

            finally
            {
                _log.Debug("END: cboPOSPSVolumeDiscountNumber_SelChange");
            }

        }

        #endregion Line Function Map

        #region POS Product

        /// <summary>
        /// Takes a BackgroundWorker as the sender and passes it on to PopulatePOSProductFields.
        /// When connected, it sweeps the product numbers in the register, setting each one as the
        /// current ID and having the configuration load that product.
        /// </summary>
        public void PopulateConfigFields(object sender)
        {

            BackgroundWorker oCancel;
            byte bytFirstValue;
            byte bytProductNumber;
            // Counts the passes that do not end in the early break, so the sweep stops after 100
            // of them.
            int intCount = 0;

            try
            {
                _log.Debug("START: PopulateConfigFields");

                // When not connected, nothing is read and the method returns without changes. If
                // the sender is not a BackgroundWorker, the cast yields null, the first
                // cancellation check throws, and the catch ends the sweep.
                if (clsVariablesCS._clsLCRComm.IsConnected)
                {
                    // Cast the sender as a BackgroundWorker object
                    oCancel = sender as BackgroundWorker;

                    // Field configuration is loaded here as well, in case this runs before
                    // Activate has ever shown the screen.
                    if (_blnVisited == false)
                    {
                        // This load does not set _blnVisited, so Activate still wires the field
                        // events on its own first run.
                        clsVariables._clsFields.LoadControlFieldConfiguration(this.Controls);
                    }

                    // Retrieve current POS product ID from LCR
                    string strFirstNumber = clsVariablesCS._clsLCRComm.LCPGetField(clsLCPAPI.LCR_FIELDS.FIELD_ntrans_POSProduct_u16_ID);

                    // The first character of the returned ID is converted to a byte, and that byte
                    // is where the sweep below starts and stops.
                    bytFirstValue = Convert.ToByte(strFirstNumber.ToCharArray()[0]);

                    // The sweep starts from the product that is current in the register, so the
                    // first ID set is the one after it.
                    bytProductNumber = bytFirstValue;

                    // This visits every product number from 1 to 100 once. It starts just after
                    // the first value and wraps from 100 back to 1. The loop ends by
                    // cancellation, by a successful set of the first value again, or after 100
                    // attempts, so the last product written is normally the one it started on.
                    while (true)
                    {
                        // Increment product preset number
                        bytProductNumber += 1;

                        // After 100 the count wraps to 1. For example, a start of 99 sets 100,
                        // then 1, 2 and so on up to 99.
                        if (bytProductNumber > 100)
                        {
                            bytProductNumber = 1;
                        }

                        // Cancellation is checked before each set, so a cancelled sweep can leave
                        // the register on a different product from the one it started on.
                        if (oCancel.CancellationPending)
                        {
                            return;
                        }

                        // Set and load pre-set specified number
                        if (clsVariablesCS._clsLCRComm.LCPSetField(clsLCPAPI.LCR_FIELDS.FIELD_ntrans_POSProduct_u16_ID, bytProductNumber.ToString()))
                        {
                            // A successful set of the first value ends the sweep early. If sets
                            // fail, the attempt count below still ends it.
                            clsVariables._clsConfiguration.PopulatePOSProductFields(bytProductNumber.ToString(), sender);

                            // A start value above 100 never matches here, because the counter
                            // wraps before it gets there. In that case only the attempt cap ends
                            // the sweep.
                            if (bytProductNumber == bytFirstValue)
                            {
                                break;
                            }
                        }

                        // For example, from a start of 40, the sets 41 to 100 and 1 to 40 make
                        // exactly 100 passes. If the set of 40 succeeds, the break above comes
                        // first; if it fails, this count reaches 100 and stops the loop.
                        intCount += 1;
                        if (intCount >= 100)
                        {
                            break;
                        }
                    }
                }
            }

            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }

            finally
            {
                _log.Debug("END: PopulateConfigFields");
            }
        }

        ////////////////////
        // Line functions //
        ////////////////////
        public void Activate()
        {
            // Refreshes the screen each time it is shown: from the LCR when connected, otherwise
            // from the configuration. It then resolves the linked names.
            try
            {
                _log.Debug("START: Activate");

                // Only do the following if this is the first time this form has displayed...should save time on initialization
                if (_blnVisited == false)
                {
                    // Load field configuration first
                    clsVariables._clsFields.LoadControlFieldConfiguration(this.Controls);

                    // Field events are wired after the field configuration is loaded.
                    clsVariables._clsConfiguration.FieldEventSetup(this.Controls);

                    _blnVisited = true;
                }

                // Retrieve the live data from the LCR 
                if (clsVariablesCS._clsLCRComm.IsConnected)
                {
                    // The Restore tooltip is set again on each Activate to match the connection
                    // state at that moment.
                    ttpPOSProduct.SetToolTip(btnPOSPSCancel, "Restore field values from LCR");
                    // The boolean result is not used here. Outcomes reach the host through
                    // UpdateStatus and CommunicationFailed.
                    RetrieveDataFromLCR(this.Controls);
                }
                // Otherwise populate config fields
                else
                {
                    // An empty FQN means no configuration file is loaded, so Restore falls back to
                    // defaults.
                    if (clsVariables._clsConfiguration.FQN == "")
                    {
                        ttpPOSProduct.SetToolTip(btnPOSPSCancel, "Restore defaults");
                    }
                    else
                    {
                        ttpPOSProduct.SetToolTip(btnPOSPSCancel, "Restore field values from configuration file");
                    }
                    clsVariables._clsConfiguration.PopulateFieldData(this.Controls);
                    // The product combo is set after the fill, so it shows the configuration's
                    // POSProductNumber.
                    cboPOSProductNumber.Text = clsVariables._clsConfiguration.POSProductNumber.ToString();
                }

                // The linked names are resolved from the combos' numbers after either source has
                // filled them.
                LoadProductSetupData();
            }

            catch (Exception e)
            {
                _log.ErrorException(e.Message, e);
            }

            finally
            {
                _log.Debug("END: Activate");
            }
        }

        /// <summary>
        /// Clear ignores the connection state. After the ConfigurationClear listeners run, it
        /// refills the fields from the configuration and resolves the four linked names.
        /// </summary>
        public void Clear(bool blnUpdateForm)
        {
            try
            {
                _log.Debug("START: Clear");

                // Listeners reset the configuration first, and the fields are then refilled from
                // whatever it holds.
                ConfigurationClear?.Invoke(this, blnUpdateForm);

                clsVariables._clsConfiguration.PopulateFieldData(this.Controls);
                cboPOSProductNumber.Text = clsVariables._clsConfiguration.POSProductNumber.ToString();
                LoadProductSetupData();
            }

            catch (Exception e)
            {
                _log.ErrorException(e.Message, e);
            }

            finally
            {
                _log.Debug("END: Clear");
            }
        }

        /// <summary>
        /// Writes the fields in this control's collection to the LCR and reports the outcome.
        /// LW_FAIL raises CommunicationFailed, and each of the two success states raises its own
        /// status message.
        /// </summary>
        public void Save()
        {
            try
            {
                _log.Debug("START: Save");

                // When not connected, nothing is written and no status is raised.
                if (clsVariablesCS._clsLCRComm.IsConnected)
                {
                    // This start message is raised before the write. If the returned status
                    // matches none of the three cases, no message follows it.
                    UpdateStatus?.Invoke("Writing POS Product fields to the LCR, please wait...", true, false, false);
                    // A write status other than the three listed produces no message.
                    switch (clsVariablesCS._clsLCRComm.WriteDataToLCR(this.Controls))
                    {
                        // Communciation had problems
                        case LCRComm.LCRComm.LCR_WRITE_STATUS.LW_FAIL:
                            // No status message is raised in this case; only CommunicationFailed
                            // is.
                            CommunicationFailed?.Invoke();
                            break;
                        // Write worked!
                        case LCRComm.LCRComm.LCR_WRITE_STATUS.LW_SUCCEED:
                            UpdateStatus?.Invoke("Successfully wrote POS Product fields to the LCR", false, false, false);
                            break;
                        // Something went wrong with a field
                        case LCRComm.LCRComm.LCR_WRITE_STATUS.LW_SUCCEED_WITH_ERRORS:
                            UpdateStatus?.Invoke("Red fields show errors writing POS Product fields to the LCR", false, false, false);
                            break;
                    }
                }
            }

            catch (Exception e)
            {
                _log.ErrorException(e.Message, e);
            }

            finally
            {
                _log.Debug("END: Save");
            }
        }

        /// <summary>
        /// Changes only the Apply To LCR button; the Restore button keeps its state.
        /// </summary>
        public void EnableApplyToLCR(bool blnEnable)
        {
            try
            {
                _log.Debug("START: EnableApplyToLCR");

                btnPOSPSApplyToLCR.Enabled = blnEnable;
            }

            catch (Exception e)
            {
                _log.ErrorException(e.Message, e);
            }

            finally
            {
                _log.Debug("END: EnableApplyToLCR");
            }
        }

        #region Channel Parameters
        #region Line Parameters
        #region POS Product
        /// <summary>
        /// This returns true whenever connected and no exception occurs, including after
        /// ReadDataFailed. Only OK and partial reads copy the fields into the configuration.
        /// </summary>
        public bool RetrieveDataFromLCR(Control.ControlCollection ccnControls)
        {

            // Clears this control's fields and reads the given collection from the LCR. After a
            // full or partial read, it stores those fields in the configuration together with the
            // product number shown in the combo.
            try
            {
                _log.Debug("START: RetrieveDataFromLCR");

                if (!clsVariablesCS._clsLCRComm.IsConnected)
                {
                    return false;
                }

                // Set before clearing, so that if product SelChange is raised during the clear or
                // the read, it only sets the ID and does not start a second read.
                _blnRetrievingData = true;

                // Fields are cleared on this control's collection, while the read uses the
                // collection passed in.
                ClearFields(this.Controls);

                UpdateStatus?.Invoke("Retrieving POS Product fields from the LCR, please wait...", true, false, false);
                // The read fills the controls in ccnControls. The status it returns decides which
                // message is raised and whether the configuration is updated.
                switch (clsVariablesCS._clsLCRComm.RetrieveDataFromLCR(ccnControls))
                {
                    // Communciation had a problem
                    case LCRComm.LCRComm.LCR_READ_STATUS.LR_FAIL:
                        // On LR_FAIL the configuration is not updated and keeps its earlier
                        // values.
                        CommunicationFailed?.Invoke();
                        break;
                    // Read worked!
                    case LCRComm.LCRComm.LCR_READ_STATUS.LR_SUCCEED:
                        UpdateStatus?.Invoke("Successfully retrieved POS Product fields from the LCR", false, false, false);

                        // This throws on an empty or non-numeric combo Text. The method then
                        // returns false, and the flag is still reset in finally.
                        clsVariables._clsConfiguration.POSProductNumber = Convert.ToInt32(cboPOSProductNumber.Text);

                        // A partial read, handled below, stores the fields in the same way as a
                        // full read.
                        clsVariables._clsConfiguration.UpdateConfiguration(ccnControls, false);
                        break;
                    // Something went wrong with a field
                    case LCRComm.LCRComm.LCR_READ_STATUS.LR_SUCCEED_WITH_ERRORS:
                        UpdateStatus?.Invoke("Red fields show errors retrieving POS Product fields from the LCR", false, false, false);

                        clsVariables._clsConfiguration.POSProductNumber = Convert.ToInt32(cboPOSProductNumber.Text);

                        clsVariables._clsConfiguration.UpdateConfiguration(ccnControls, false);
                        break;
                }

                return true;
            }

            catch (Exception e)
            {
                _log.ErrorException(e.Message, e);
            }

            finally
            {
                // This reset runs on every path, so SelChange is never left skipping its reload.
                _blnRetrievingData = false;

                _log.Debug("END: RetrieveDataFromLCR");
            }

            // Reached only after an exception has been caught above.
            return false;
        }

        /// <summary>
        /// Resolves all four linked names from the current text of their combos; an empty text is
        /// passed to the lookups as it is. Activate, Clear and product SelChange call this after
        /// they refill the fields.
        /// </summary>
        public void LoadProductSetupData()
        {
            try
            {
                _log.Debug("START: LoadProductSetupData");

                // Each name is resolved from the number currently shown in its combo.
                txtPOSPSCalibrationName.Text = clsVariables._clsConfiguration.CalibrationFieldLookup(cboPOSPSCalibrationNumber.Text, clsLCPAPI.LCR_FIELDS.FIELD_nconfig_Cal_u8_CalibrationName, true, true);
                txtPOSPSCashDiscountName.Text = clsVariables._clsConfiguration.POSCashDiscountFieldLookup(cboPOSPSCashDiscountNumber.Text, clsLCPAPI.LCR_FIELDS.FIELD_ntrans_POSCashDiscount_u8_Name, true, true);
                txtPOSPSTaxCategoryName.Text = clsVariables._clsConfiguration.POSTaxCategoryFieldLookup(cboPOSPSTaxCategoryNumber.Text, clsLCPAPI.LCR_FIELDS.FIELD_ntrans_POSTaxCategory_u8_Name, true, true);
                txtPOSPSVolumeDiscountName.Text = clsVariables._clsConfiguration.POSVolumeDiscountFieldLookup(cboPOSPSVolumeDiscountNumber.Text, clsLCPAPI.LCR_FIELDS.FIELD_ntrans_POSProduct_u8_VolumeDiscount_Name, true, true);
            }

            catch (Exception e)
            {
                _log.ErrorException(e.Message, e);
            }

            finally
            {
                _log.Debug("END: LoadProductSetupData");
            }
        }

        /// <summary>
        /// RetrieveDataFromLCR and product SelChange call this with this control's own collection.
        /// </summary>
        public void ClearFields(Control.ControlCollection ccnWalk)
        {

            try
            {
                _log.Debug("START: ClearFields");

                // Clearing is delegated to the communication layer for every control in the
                // collection.
                clsVariablesCS._clsLCRComm.ClearFields(ccnWalk);
            }

            catch (Exception e)
            {
                _log.ErrorException(e.Message, e);
            }

            finally
            {
                _log.Debug("END: ClearFields");
            }
        }
        #endregion POS Product

        #endregion Windows event handlers


        #endregion Line Parameters
        #endregion Channel Parameters

        #endregion Channel Parameters

    }
}
