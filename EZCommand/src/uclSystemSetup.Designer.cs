namespace EZCommand
{
	partial class uclSystemSetup
	{
		private System.ComponentModel.IContainer components;

		protected override void Dispose(bool disposing)
		{
			if (disposing && (components != null))
			{
				components.Dispose();
			}
			base.Dispose(disposing);
		}

		#region Component Designer generated code
		private void InitializeComponent()
		{
			this.components = new System.ComponentModel.Container();
			System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(uclSystemSetup));
			this.txtRegSSTemperatureOffset = new System.Windows.Forms.TextBox();
			this.txtRegSSTemperature = new System.Windows.Forms.TextBox();
			this.txtRegSSRTDOffset = new System.Windows.Forms.TextBox();
			this.txtRegSSRTDSlope = new System.Windows.Forms.TextBox();
			this.txtRegSSCalibrationDistance = new System.Windows.Forms.TextBox();
			this.txtRegSSOdometer = new System.Windows.Forms.TextBox();
			this.txtRegSSPulsesPerDistance = new System.Windows.Forms.TextBox();
			this.lblRegSSTemperature = new System.Windows.Forms.Label();
			this.lblRegSSTemperatureOffset = new System.Windows.Forms.Label();
			this.lblRegSSTemperatureUnits = new System.Windows.Forms.Label();
			this.lblRegSSRTDSlope = new System.Windows.Forms.Label();
			this.lblRegSSRTDOffset = new System.Windows.Forms.Label();
			this.lblRegSSTicketRequired = new System.Windows.Forms.Label();
			this.lblRegSSPrinterType = new System.Windows.Forms.Label();
			this.lblRegSSUnitsOfMeasure = new System.Windows.Forms.Label();
			this.lblRegSSRateBase = new System.Windows.Forms.Label();
			this.lblRegSSDecimal = new System.Windows.Forms.Label();
			this.lblRegSSResidual = new System.Windows.Forms.Label();
			this.lblRegSSPulsesPerDistance = new System.Windows.Forms.Label();
			this.lblRegSSCalibrationDistance = new System.Windows.Forms.Label();
			this.lblRegSSOdometer = new System.Windows.Forms.Label();
			this.lblRegSSFlowDirection = new System.Windows.Forms.Label();
			this.txtRegSSMeterID = new System.Windows.Forms.TextBox();
			this.lblRegSSMeterID = new System.Windows.Forms.Label();
			this.lblRegSSDefaultDeliveryScreen = new System.Windows.Forms.Label();
			this.txtRegSSDPTransducerShutdown = new System.Windows.Forms.TextBox();
			this.lblRegSSDPTransducerShutdown = new System.Windows.Forms.Label();
			this.btnRegSSCancel = new System.Windows.Forms.Button();
			this.btnPOSSSApplyToLCR = new System.Windows.Forms.Button();
			this.cboRegSSDefaultDeliveryScreen = new C1.Win.C1List.C1Combo();
			this.cboRegSSTemperatureUnits = new C1.Win.C1List.C1Combo();
			this.cboRegSSFlowDirection = new C1.Win.C1List.C1Combo();
			this.cboRegSSResidual = new C1.Win.C1List.C1Combo();
			this.cboRegSSDecimal = new C1.Win.C1List.C1Combo();
			this.cboRegSSRateBase = new C1.Win.C1List.C1Combo();
			this.cboRegSSUnitOfMeasure = new C1.Win.C1List.C1Combo();
			this.cboRegSSPrinterType = new C1.Win.C1List.C1Combo();
			this.cboRegSSTicketRequired = new C1.Win.C1List.C1Combo();
			this.txtNewNode = new System.Windows.Forms.TextBox();
			this.btnNewNode = new System.Windows.Forms.Button();
			this.blnNewNode = new System.Windows.Forms.Label();
			this.ttpSystemSetup = new System.Windows.Forms.ToolTip(this.components);
			this.btnRegSSSendTemperature = new System.Windows.Forms.Button();
			this.lblRegSSDBMNodeAddr = new System.Windows.Forms.Label();
			this.txtRegSSDBMNodeAddress = new System.Windows.Forms.TextBox();
			this.lblRegSSFSNodeAddr = new System.Windows.Forms.Label();
			this.cboRegSSFSPort = new C1.Win.C1List.C1Combo();
			this.lblRegSSFSPort = new System.Windows.Forms.Label();
			this.lblRegSSBaudRate = new System.Windows.Forms.Label();
			this.lblRegSSRetries = new System.Windows.Forms.Label();
			this.txtRegSSRetries = new System.Windows.Forms.TextBox();
			this.lblRegSSTxEnable = new System.Windows.Forms.Label();
			this.cboRegSSTxEnable = new C1.Win.C1List.C1Combo();
			this.txtRegSSFSNodeAddr = new System.Windows.Forms.TextBox();
			this.cboRegSSFSBaudRate = new C1.Win.C1List.C1Combo();
			this.txtRegSSTimeout = new System.Windows.Forms.TextBox();
			this.lblRegSSTimeout = new System.Windows.Forms.Label();
			((System.ComponentModel.ISupportInitialize)(this.cboRegSSDefaultDeliveryScreen)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.cboRegSSTemperatureUnits)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.cboRegSSFlowDirection)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.cboRegSSResidual)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.cboRegSSDecimal)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.cboRegSSRateBase)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.cboRegSSUnitOfMeasure)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.cboRegSSPrinterType)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.cboRegSSTicketRequired)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.cboRegSSFSPort)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.cboRegSSTxEnable)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.cboRegSSFSBaudRate)).BeginInit();
			this.SuspendLayout();
			// 
			// txtRegSSTemperatureOffset
			// 
			this.txtRegSSTemperatureOffset.AccessibleName = "Temperature Offset";
			this.txtRegSSTemperatureOffset.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			this.txtRegSSTemperatureOffset.Location = new System.Drawing.Point(494, 122);
			this.txtRegSSTemperatureOffset.MaxLength = 6;
			this.txtRegSSTemperatureOffset.Name = "txtRegSSTemperatureOffset";
			this.txtRegSSTemperatureOffset.Size = new System.Drawing.Size(45, 20);
			this.txtRegSSTemperatureOffset.TabIndex = 20;
			// 
			// txtRegSSTemperature
			// 
			this.txtRegSSTemperature.AccessibleName = "Temperature";
			this.txtRegSSTemperature.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			this.txtRegSSTemperature.Location = new System.Drawing.Point(494, 94);
			this.txtRegSSTemperature.MaxLength = 6;
			this.txtRegSSTemperature.Name = "txtRegSSTemperature";
			this.txtRegSSTemperature.Size = new System.Drawing.Size(45, 20);
			this.txtRegSSTemperature.TabIndex = 18;
			// 
			// txtRegSSRTDOffset
			// 
			this.txtRegSSRTDOffset.AccessibleName = "RTD Offset";
			this.txtRegSSRTDOffset.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			this.txtRegSSRTDOffset.Location = new System.Drawing.Point(208, 340);
			this.txtRegSSRTDOffset.MaxLength = 6;
			this.txtRegSSRTDOffset.Name = "txtRegSSRTDOffset";
			this.txtRegSSRTDOffset.ReadOnly = true;
			this.txtRegSSRTDOffset.Size = new System.Drawing.Size(63, 20);
			this.txtRegSSRTDOffset.TabIndex = 11;
			// 
			// txtRegSSRTDSlope
			// 
			this.txtRegSSRTDSlope.AccessibleName = "RTD Slope";
			this.txtRegSSRTDSlope.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			this.txtRegSSRTDSlope.Location = new System.Drawing.Point(208, 314);
			this.txtRegSSRTDSlope.MaxLength = 6;
			this.txtRegSSRTDSlope.Name = "txtRegSSRTDSlope";
			this.txtRegSSRTDSlope.ReadOnly = true;
			this.txtRegSSRTDSlope.Size = new System.Drawing.Size(63, 20);
			this.txtRegSSRTDSlope.TabIndex = 10;
			// 
			// txtRegSSCalibrationDistance
			// 
			this.txtRegSSCalibrationDistance.AccessibleName = "Calibration Distance";
			this.txtRegSSCalibrationDistance.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			this.txtRegSSCalibrationDistance.Location = new System.Drawing.Point(208, 262);
			this.txtRegSSCalibrationDistance.MaxLength = 6;
			this.txtRegSSCalibrationDistance.Name = "txtRegSSCalibrationDistance";
			this.txtRegSSCalibrationDistance.ReadOnly = true;
			this.txtRegSSCalibrationDistance.Size = new System.Drawing.Size(63, 20);
			this.txtRegSSCalibrationDistance.TabIndex = 8;
			// 
			// txtRegSSOdometer
			// 
			this.txtRegSSOdometer.AccessibleName = "Odometer";
			this.txtRegSSOdometer.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			this.txtRegSSOdometer.Location = new System.Drawing.Point(208, 288);
			this.txtRegSSOdometer.MaxLength = 6;
			this.txtRegSSOdometer.Name = "txtRegSSOdometer";
			this.txtRegSSOdometer.ReadOnly = true;
			this.txtRegSSOdometer.Size = new System.Drawing.Size(63, 20);
			this.txtRegSSOdometer.TabIndex = 9;
			// 
			// txtRegSSPulsesPerDistance
			// 
			this.txtRegSSPulsesPerDistance.AccessibleName = "Pulses/Distances";
			this.txtRegSSPulsesPerDistance.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			this.txtRegSSPulsesPerDistance.Location = new System.Drawing.Point(208, 235);
			this.txtRegSSPulsesPerDistance.MaxLength = 6;
			this.txtRegSSPulsesPerDistance.Name = "txtRegSSPulsesPerDistance";
			this.txtRegSSPulsesPerDistance.ReadOnly = true;
			this.txtRegSSPulsesPerDistance.Size = new System.Drawing.Size(63, 20);
			this.txtRegSSPulsesPerDistance.TabIndex = 7;
			// 
			// lblRegSSTemperature
			// 
			this.lblRegSSTemperature.AutoSize = true;
			this.lblRegSSTemperature.Location = new System.Drawing.Point(421, 97);
			this.lblRegSSTemperature.Name = "lblRegSSTemperature";
			this.lblRegSSTemperature.Size = new System.Drawing.Size(70, 13);
			this.lblRegSSTemperature.TabIndex = 103;
			this.lblRegSSTemperature.Text = "Temperature:";
			// 
			// lblRegSSTemperatureOffset
			// 
			this.lblRegSSTemperatureOffset.AutoSize = true;
			this.lblRegSSTemperatureOffset.Location = new System.Drawing.Point(390, 125);
			this.lblRegSSTemperatureOffset.Name = "lblRegSSTemperatureOffset";
			this.lblRegSSTemperatureOffset.Size = new System.Drawing.Size(101, 13);
			this.lblRegSSTemperatureOffset.TabIndex = 102;
			this.lblRegSSTemperatureOffset.Text = "Temperature Offset:";
			// 
			// lblRegSSTemperatureUnits
			// 
			this.lblRegSSTemperatureUnits.AutoSize = true;
			this.lblRegSSTemperatureUnits.Location = new System.Drawing.Point(343, 154);
			this.lblRegSSTemperatureUnits.Name = "lblRegSSTemperatureUnits";
			this.lblRegSSTemperatureUnits.Size = new System.Drawing.Size(148, 13);
			this.lblRegSSTemperatureUnits.TabIndex = 101;
			this.lblRegSSTemperatureUnits.Text = "Temperature Unit of Measure:";
			// 
			// lblRegSSRTDSlope
			// 
			this.lblRegSSRTDSlope.AutoSize = true;
			this.lblRegSSRTDSlope.Location = new System.Drawing.Point(144, 318);
			this.lblRegSSRTDSlope.Name = "lblRegSSRTDSlope";
			this.lblRegSSRTDSlope.Size = new System.Drawing.Size(63, 13);
			this.lblRegSSRTDSlope.TabIndex = 100;
			this.lblRegSSRTDSlope.Text = "RTD Slope:";
			// 
			// lblRegSSRTDOffset
			// 
			this.lblRegSSRTDOffset.AutoSize = true;
			this.lblRegSSRTDOffset.Location = new System.Drawing.Point(144, 343);
			this.lblRegSSRTDOffset.Name = "lblRegSSRTDOffset";
			this.lblRegSSRTDOffset.Size = new System.Drawing.Size(64, 13);
			this.lblRegSSRTDOffset.TabIndex = 99;
			this.lblRegSSRTDOffset.Text = "RTD Offset:";
			// 
			// lblRegSSTicketRequired
			// 
			this.lblRegSSTicketRequired.AutoSize = true;
			this.lblRegSSTicketRequired.Location = new System.Drawing.Point(121, 70);
			this.lblRegSSTicketRequired.Name = "lblRegSSTicketRequired";
			this.lblRegSSTicketRequired.Size = new System.Drawing.Size(86, 13);
			this.lblRegSSTicketRequired.TabIndex = 95;
			this.lblRegSSTicketRequired.Text = "Ticket Required:";
			// 
			// lblRegSSPrinterType
			// 
			this.lblRegSSPrinterType.AutoSize = true;
			this.lblRegSSPrinterType.Location = new System.Drawing.Point(167, 97);
			this.lblRegSSPrinterType.Name = "lblRegSSPrinterType";
			this.lblRegSSPrinterType.Size = new System.Drawing.Size(40, 13);
			this.lblRegSSPrinterType.TabIndex = 94;
			this.lblRegSSPrinterType.Text = "Printer:";
			// 
			// lblRegSSUnitsOfMeasure
			// 
			this.lblRegSSUnitsOfMeasure.AutoSize = true;
			this.lblRegSSUnitsOfMeasure.Location = new System.Drawing.Point(122, 125);
			this.lblRegSSUnitsOfMeasure.Name = "lblRegSSUnitsOfMeasure";
			this.lblRegSSUnitsOfMeasure.Size = new System.Drawing.Size(85, 13);
			this.lblRegSSUnitsOfMeasure.TabIndex = 93;
			this.lblRegSSUnitsOfMeasure.Text = "Unit of Measure:";
			// 
			// lblRegSSRateBase
			// 
			this.lblRegSSRateBase.AutoSize = true;
			this.lblRegSSRateBase.Location = new System.Drawing.Point(122, 154);
			this.lblRegSSRateBase.Name = "lblRegSSRateBase";
			this.lblRegSSRateBase.Size = new System.Drawing.Size(85, 13);
			this.lblRegSSRateBase.TabIndex = 92;
			this.lblRegSSRateBase.Text = "Flow Rate Base:";
			// 
			// lblRegSSDecimal
			// 
			this.lblRegSSDecimal.AutoSize = true;
			this.lblRegSSDecimal.Location = new System.Drawing.Point(130, 182);
			this.lblRegSSDecimal.Name = "lblRegSSDecimal";
			this.lblRegSSDecimal.Size = new System.Drawing.Size(77, 13);
			this.lblRegSSDecimal.TabIndex = 91;
			this.lblRegSSDecimal.Text = "Decimal Digits:";
			// 
			// lblRegSSResidual
			// 
			this.lblRegSSResidual.AutoSize = true;
			this.lblRegSSResidual.Location = new System.Drawing.Point(102, 209);
			this.lblRegSSResidual.Name = "lblRegSSResidual";
			this.lblRegSSResidual.Size = new System.Drawing.Size(106, 13);
			this.lblRegSSResidual.TabIndex = 90;
			this.lblRegSSResidual.Text = "Residual Processing:";
			// 
			// lblRegSSPulsesPerDistance
			// 
			this.lblRegSSPulsesPerDistance.AutoSize = true;
			this.lblRegSSPulsesPerDistance.Location = new System.Drawing.Point(119, 238);
			this.lblRegSSPulsesPerDistance.Name = "lblRegSSPulsesPerDistance";
			this.lblRegSSPulsesPerDistance.Size = new System.Drawing.Size(88, 13);
			this.lblRegSSPulsesPerDistance.TabIndex = 89;
			this.lblRegSSPulsesPerDistance.Text = "Pulses/Distance:";
			// 
			// lblRegSSCalibrationDistance
			// 
			this.lblRegSSCalibrationDistance.AutoSize = true;
			this.lblRegSSCalibrationDistance.Location = new System.Drawing.Point(103, 265);
			this.lblRegSSCalibrationDistance.Name = "lblRegSSCalibrationDistance";
			this.lblRegSSCalibrationDistance.Size = new System.Drawing.Size(104, 13);
			this.lblRegSSCalibrationDistance.TabIndex = 88;
			this.lblRegSSCalibrationDistance.Text = "Calibration Distance:";
			// 
			// lblRegSSOdometer
			// 
			this.lblRegSSOdometer.AutoSize = true;
			this.lblRegSSOdometer.Location = new System.Drawing.Point(150, 291);
			this.lblRegSSOdometer.Name = "lblRegSSOdometer";
			this.lblRegSSOdometer.Size = new System.Drawing.Size(56, 13);
			this.lblRegSSOdometer.TabIndex = 87;
			this.lblRegSSOdometer.Text = "Odometer:";
			// 
			// lblRegSSFlowDirection
			// 
			this.lblRegSSFlowDirection.AutoSize = true;
			this.lblRegSSFlowDirection.Location = new System.Drawing.Point(414, 70);
			this.lblRegSSFlowDirection.Name = "lblRegSSFlowDirection";
			this.lblRegSSFlowDirection.Size = new System.Drawing.Size(77, 13);
			this.lblRegSSFlowDirection.TabIndex = 86;
			this.lblRegSSFlowDirection.Text = "Flow Direction:";
			// 
			// txtRegSSMeterID
			// 
			this.txtRegSSMeterID.AccessibleName = "Meter ID";
			this.txtRegSSMeterID.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			this.txtRegSSMeterID.Location = new System.Drawing.Point(208, 12);
			this.txtRegSSMeterID.MaxLength = 10;
			this.txtRegSSMeterID.Name = "txtRegSSMeterID";
			this.txtRegSSMeterID.Size = new System.Drawing.Size(91, 20);
			this.txtRegSSMeterID.TabIndex = 0;
			// 
			// lblRegSSMeterID
			// 
			this.lblRegSSMeterID.AutoSize = true;
			this.lblRegSSMeterID.Location = new System.Drawing.Point(156, 16);
			this.lblRegSSMeterID.Name = "lblRegSSMeterID";
			this.lblRegSSMeterID.Size = new System.Drawing.Size(51, 13);
			this.lblRegSSMeterID.TabIndex = 83;
			this.lblRegSSMeterID.Text = "Meter ID:";
			// 
			// lblRegSSDefaultDeliveryScreen
			// 
			this.lblRegSSDefaultDeliveryScreen.AutoSize = true;
			this.lblRegSSDefaultDeliveryScreen.Location = new System.Drawing.Point(406, 182);
			this.lblRegSSDefaultDeliveryScreen.Name = "lblRegSSDefaultDeliveryScreen";
			this.lblRegSSDefaultDeliveryScreen.Size = new System.Drawing.Size(85, 13);
			this.lblRegSSDefaultDeliveryScreen.TabIndex = 124;
			this.lblRegSSDefaultDeliveryScreen.Text = "Delivery Screen:";
			// 
			// txtRegSSDPTransducerShutdown
			// 
			this.txtRegSSDPTransducerShutdown.AccessibleName = "dP Shutdown Value";
			this.txtRegSSDPTransducerShutdown.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			this.txtRegSSDPTransducerShutdown.Location = new System.Drawing.Point(208, 367);
			this.txtRegSSDPTransducerShutdown.MaxLength = 6;
			this.txtRegSSDPTransducerShutdown.Name = "txtRegSSDPTransducerShutdown";
			this.txtRegSSDPTransducerShutdown.Size = new System.Drawing.Size(63, 20);
			this.txtRegSSDPTransducerShutdown.TabIndex = 14;
			// 
			// lblRegSSDPTransducerShutdown
			// 
			this.lblRegSSDPTransducerShutdown.AutoSize = true;
			this.lblRegSSDPTransducerShutdown.Location = new System.Drawing.Point(104, 370);
			this.lblRegSSDPTransducerShutdown.Name = "lblRegSSDPTransducerShutdown";
			this.lblRegSSDPTransducerShutdown.Size = new System.Drawing.Size(104, 13);
			this.lblRegSSDPTransducerShutdown.TabIndex = 127;
			this.lblRegSSDPTransducerShutdown.Text = "dP Shutdown Value:";
			// 
			// btnRegSSCancel
			// 
			this.btnRegSSCancel.Location = new System.Drawing.Point(592, 417);
			this.btnRegSSCancel.Name = "btnRegSSCancel";
			this.btnRegSSCancel.Size = new System.Drawing.Size(84, 23);
			this.btnRegSSCancel.TabIndex = 30;
			this.btnRegSSCancel.Text = "Restore";
			this.btnRegSSCancel.UseVisualStyleBackColor = true;
			this.btnRegSSCancel.Click += new System.EventHandler(this.btnRegSSCancel_Click);
			// 
			// btnPOSSSApplyToLCR
			// 
			this.btnPOSSSApplyToLCR.Location = new System.Drawing.Point(682, 417);
			this.btnPOSSSApplyToLCR.Name = "btnPOSSSApplyToLCR";
			this.btnPOSSSApplyToLCR.Size = new System.Drawing.Size(84, 23);
			this.btnPOSSSApplyToLCR.TabIndex = 31;
			this.btnPOSSSApplyToLCR.Text = "Apply To LCR";
			this.ttpSystemSetup.SetToolTip(this.btnPOSSSApplyToLCR, "Save field values on this window to LCR");
			this.btnPOSSSApplyToLCR.UseVisualStyleBackColor = true;
			this.btnPOSSSApplyToLCR.Click += new System.EventHandler(this.btnPOSSSApplyToLCR_Click);
			// 
			// cboRegSSDefaultDeliveryScreen
			// 
			this.cboRegSSDefaultDeliveryScreen.AccessibleName = "Delivery Screen";
			this.cboRegSSDefaultDeliveryScreen.AddItemSeparator = ';';
			this.cboRegSSDefaultDeliveryScreen.AllowColMove = false;
			this.cboRegSSDefaultDeliveryScreen.AllowSort = false;
			this.cboRegSSDefaultDeliveryScreen.AlternatingRows = true;
			this.cboRegSSDefaultDeliveryScreen.AutoSize = false;
			this.cboRegSSDefaultDeliveryScreen.Caption = "";
			this.cboRegSSDefaultDeliveryScreen.CaptionHeight = 17;
			this.cboRegSSDefaultDeliveryScreen.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal;
			this.cboRegSSDefaultDeliveryScreen.ColumnCaptionHeight = 17;
			this.cboRegSSDefaultDeliveryScreen.ColumnFooterHeight = 17;
			this.cboRegSSDefaultDeliveryScreen.ColumnHeaders = false;
			this.cboRegSSDefaultDeliveryScreen.ComboStyle = C1.Win.C1List.ComboStyleEnum.DropdownList;
			this.cboRegSSDefaultDeliveryScreen.ContentHeight = 16;
			this.cboRegSSDefaultDeliveryScreen.DataMode = C1.Win.C1List.DataModeEnum.AddItem;
			this.cboRegSSDefaultDeliveryScreen.DeadAreaBackColor = System.Drawing.Color.Empty;
			this.cboRegSSDefaultDeliveryScreen.DefColWidth = 20;
			this.cboRegSSDefaultDeliveryScreen.EditorBackColor = System.Drawing.SystemColors.Window;
			this.cboRegSSDefaultDeliveryScreen.EditorFont = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			this.cboRegSSDefaultDeliveryScreen.EditorForeColor = System.Drawing.SystemColors.WindowText;
			this.cboRegSSDefaultDeliveryScreen.EditorHeight = 16;
			this.cboRegSSDefaultDeliveryScreen.ExtendRightColumn = true;
			this.cboRegSSDefaultDeliveryScreen.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			this.cboRegSSDefaultDeliveryScreen.Images.Add(((System.Drawing.Image)(resources.GetObject("cboRegSSDefaultDeliveryScreen.Images"))));
			this.cboRegSSDefaultDeliveryScreen.ItemHeight = 15;
			this.cboRegSSDefaultDeliveryScreen.Location = new System.Drawing.Point(494, 178);
			this.cboRegSSDefaultDeliveryScreen.MatchEntryTimeout = 2000;
			this.cboRegSSDefaultDeliveryScreen.MaxDropDownItems = 20;
			this.cboRegSSDefaultDeliveryScreen.MaxLength = 32767;
			this.cboRegSSDefaultDeliveryScreen.MouseCursor = System.Windows.Forms.Cursors.Default;
			this.cboRegSSDefaultDeliveryScreen.Name = "cboRegSSDefaultDeliveryScreen";
			this.cboRegSSDefaultDeliveryScreen.RowSubDividerColor = System.Drawing.Color.DarkGray;
			this.cboRegSSDefaultDeliveryScreen.Size = new System.Drawing.Size(176, 22);
			this.cboRegSSDefaultDeliveryScreen.TabIndex = 22;
			this.cboRegSSDefaultDeliveryScreen.PropBag = resources.GetString("cboRegSSDefaultDeliveryScreen.PropBag");
			// 
			// cboRegSSTemperatureUnits
			// 
			this.cboRegSSTemperatureUnits.AccessibleName = "Temperature Unit of Measure";
			this.cboRegSSTemperatureUnits.AddItemSeparator = ';';
			this.cboRegSSTemperatureUnits.AllowColMove = false;
			this.cboRegSSTemperatureUnits.AllowSort = false;
			this.cboRegSSTemperatureUnits.AlternatingRows = true;
			this.cboRegSSTemperatureUnits.AutoSize = false;
			this.cboRegSSTemperatureUnits.Caption = "";
			this.cboRegSSTemperatureUnits.CaptionHeight = 17;
			this.cboRegSSTemperatureUnits.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal;
			this.cboRegSSTemperatureUnits.ColumnCaptionHeight = 17;
			this.cboRegSSTemperatureUnits.ColumnFooterHeight = 17;
			this.cboRegSSTemperatureUnits.ColumnHeaders = false;
			this.cboRegSSTemperatureUnits.ComboStyle = C1.Win.C1List.ComboStyleEnum.DropdownList;
			this.cboRegSSTemperatureUnits.ContentHeight = 16;
			this.cboRegSSTemperatureUnits.DataMode = C1.Win.C1List.DataModeEnum.AddItem;
			this.cboRegSSTemperatureUnits.DeadAreaBackColor = System.Drawing.Color.Empty;
			this.cboRegSSTemperatureUnits.DefColWidth = 20;
			this.cboRegSSTemperatureUnits.EditorBackColor = System.Drawing.SystemColors.Window;
			this.cboRegSSTemperatureUnits.EditorFont = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			this.cboRegSSTemperatureUnits.EditorForeColor = System.Drawing.SystemColors.WindowText;
			this.cboRegSSTemperatureUnits.EditorHeight = 16;
			this.cboRegSSTemperatureUnits.ExtendRightColumn = true;
			this.cboRegSSTemperatureUnits.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			this.cboRegSSTemperatureUnits.Images.Add(((System.Drawing.Image)(resources.GetObject("cboRegSSTemperatureUnits.Images"))));
			this.cboRegSSTemperatureUnits.ItemHeight = 15;
			this.cboRegSSTemperatureUnits.Location = new System.Drawing.Point(494, 150);
			this.cboRegSSTemperatureUnits.MatchEntryTimeout = 2000;
			this.cboRegSSTemperatureUnits.MaxDropDownItems = 20;
			this.cboRegSSTemperatureUnits.MaxLength = 32767;
			this.cboRegSSTemperatureUnits.MouseCursor = System.Windows.Forms.Cursors.Default;
			this.cboRegSSTemperatureUnits.Name = "cboRegSSTemperatureUnits";
			this.cboRegSSTemperatureUnits.RowSubDividerColor = System.Drawing.Color.DarkGray;
			this.cboRegSSTemperatureUnits.Size = new System.Drawing.Size(76, 22);
			this.cboRegSSTemperatureUnits.TabIndex = 21;
			this.cboRegSSTemperatureUnits.PropBag = resources.GetString("cboRegSSTemperatureUnits.PropBag");
			// 
			// cboRegSSFlowDirection
			// 
			this.cboRegSSFlowDirection.AccessibleName = "Flow Direction";
			this.cboRegSSFlowDirection.AddItemSeparator = ';';
			this.cboRegSSFlowDirection.AllowColMove = false;
			this.cboRegSSFlowDirection.AllowSort = false;
			this.cboRegSSFlowDirection.AlternatingRows = true;
			this.cboRegSSFlowDirection.AutoSize = false;
			this.cboRegSSFlowDirection.Caption = "";
			this.cboRegSSFlowDirection.CaptionHeight = 17;
			this.cboRegSSFlowDirection.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal;
			this.cboRegSSFlowDirection.ColumnCaptionHeight = 17;
			this.cboRegSSFlowDirection.ColumnFooterHeight = 17;
			this.cboRegSSFlowDirection.ColumnHeaders = false;
			this.cboRegSSFlowDirection.ComboStyle = C1.Win.C1List.ComboStyleEnum.DropdownList;
			this.cboRegSSFlowDirection.ContentHeight = 16;
			this.cboRegSSFlowDirection.DataMode = C1.Win.C1List.DataModeEnum.AddItem;
			this.cboRegSSFlowDirection.DeadAreaBackColor = System.Drawing.Color.Empty;
			this.cboRegSSFlowDirection.DefColWidth = 20;
			this.cboRegSSFlowDirection.EditorBackColor = System.Drawing.SystemColors.Window;
			this.cboRegSSFlowDirection.EditorFont = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			this.cboRegSSFlowDirection.EditorForeColor = System.Drawing.SystemColors.WindowText;
			this.cboRegSSFlowDirection.EditorHeight = 16;
			this.cboRegSSFlowDirection.ExtendRightColumn = true;
			this.cboRegSSFlowDirection.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			this.cboRegSSFlowDirection.Images.Add(((System.Drawing.Image)(resources.GetObject("cboRegSSFlowDirection.Images"))));
			this.cboRegSSFlowDirection.ItemHeight = 15;
			this.cboRegSSFlowDirection.Location = new System.Drawing.Point(494, 66);
			this.cboRegSSFlowDirection.MatchEntryTimeout = 2000;
			this.cboRegSSFlowDirection.MaxDropDownItems = 20;
			this.cboRegSSFlowDirection.MaxLength = 32767;
			this.cboRegSSFlowDirection.MouseCursor = System.Windows.Forms.Cursors.Default;
			this.cboRegSSFlowDirection.Name = "cboRegSSFlowDirection";
			this.cboRegSSFlowDirection.RowSubDividerColor = System.Drawing.Color.DarkGray;
			this.cboRegSSFlowDirection.Size = new System.Drawing.Size(45, 22);
			this.cboRegSSFlowDirection.TabIndex = 17;
			this.cboRegSSFlowDirection.PropBag = resources.GetString("cboRegSSFlowDirection.PropBag");
			// 
			// cboRegSSResidual
			// 
			this.cboRegSSResidual.AccessibleName = "Residual Processing";
			this.cboRegSSResidual.AddItemSeparator = ';';
			this.cboRegSSResidual.AllowColMove = false;
			this.cboRegSSResidual.AllowSort = false;
			this.cboRegSSResidual.AlternatingRows = true;
			this.cboRegSSResidual.AutoSize = false;
			this.cboRegSSResidual.Caption = "";
			this.cboRegSSResidual.CaptionHeight = 17;
			this.cboRegSSResidual.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal;
			this.cboRegSSResidual.ColumnCaptionHeight = 17;
			this.cboRegSSResidual.ColumnFooterHeight = 17;
			this.cboRegSSResidual.ColumnHeaders = false;
			this.cboRegSSResidual.ComboStyle = C1.Win.C1List.ComboStyleEnum.DropdownList;
			this.cboRegSSResidual.ContentHeight = 16;
			this.cboRegSSResidual.DataMode = C1.Win.C1List.DataModeEnum.AddItem;
			this.cboRegSSResidual.DeadAreaBackColor = System.Drawing.Color.Empty;
			this.cboRegSSResidual.DefColWidth = 20;
			this.cboRegSSResidual.EditorBackColor = System.Drawing.SystemColors.Window;
			this.cboRegSSResidual.EditorFont = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			this.cboRegSSResidual.EditorForeColor = System.Drawing.SystemColors.WindowText;
			this.cboRegSSResidual.EditorHeight = 16;
			this.cboRegSSResidual.ExtendRightColumn = true;
			this.cboRegSSResidual.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			this.cboRegSSResidual.Images.Add(((System.Drawing.Image)(resources.GetObject("cboRegSSResidual.Images"))));
			this.cboRegSSResidual.ItemHeight = 15;
			this.cboRegSSResidual.Location = new System.Drawing.Point(208, 206);
			this.cboRegSSResidual.MatchEntryTimeout = 2000;
			this.cboRegSSResidual.MaxDropDownItems = 20;
			this.cboRegSSResidual.MaxLength = 32767;
			this.cboRegSSResidual.MouseCursor = System.Windows.Forms.Cursors.Default;
			this.cboRegSSResidual.Name = "cboRegSSResidual";
			this.cboRegSSResidual.RowSubDividerColor = System.Drawing.Color.DarkGray;
			this.cboRegSSResidual.Size = new System.Drawing.Size(91, 22);
			this.cboRegSSResidual.TabIndex = 6;
			this.cboRegSSResidual.PropBag = resources.GetString("cboRegSSResidual.PropBag");
			// 
			// cboRegSSDecimal
			// 
			this.cboRegSSDecimal.AccessibleName = "Decimal Digits";
			this.cboRegSSDecimal.AddItemSeparator = ';';
			this.cboRegSSDecimal.AllowColMove = false;
			this.cboRegSSDecimal.AllowSort = false;
			this.cboRegSSDecimal.AlternatingRows = true;
			this.cboRegSSDecimal.AutoSize = false;
			this.cboRegSSDecimal.Caption = "";
			this.cboRegSSDecimal.CaptionHeight = 17;
			this.cboRegSSDecimal.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal;
			this.cboRegSSDecimal.ColumnCaptionHeight = 17;
			this.cboRegSSDecimal.ColumnFooterHeight = 17;
			this.cboRegSSDecimal.ColumnHeaders = false;
			this.cboRegSSDecimal.ComboStyle = C1.Win.C1List.ComboStyleEnum.DropdownList;
			this.cboRegSSDecimal.ContentHeight = 16;
			this.cboRegSSDecimal.DataMode = C1.Win.C1List.DataModeEnum.AddItem;
			this.cboRegSSDecimal.DeadAreaBackColor = System.Drawing.Color.Empty;
			this.cboRegSSDecimal.DefColWidth = 20;
			this.cboRegSSDecimal.EditorBackColor = System.Drawing.SystemColors.Window;
			this.cboRegSSDecimal.EditorFont = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			this.cboRegSSDecimal.EditorForeColor = System.Drawing.SystemColors.WindowText;
			this.cboRegSSDecimal.EditorHeight = 16;
			this.cboRegSSDecimal.ExtendRightColumn = true;
			this.cboRegSSDecimal.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			this.cboRegSSDecimal.Images.Add(((System.Drawing.Image)(resources.GetObject("cboRegSSDecimal.Images"))));
			this.cboRegSSDecimal.ItemHeight = 15;
			this.cboRegSSDecimal.Location = new System.Drawing.Point(208, 178);
			this.cboRegSSDecimal.MatchEntryTimeout = 2000;
			this.cboRegSSDecimal.MaxDropDownItems = 20;
			this.cboRegSSDecimal.MaxLength = 32767;
			this.cboRegSSDecimal.MouseCursor = System.Windows.Forms.Cursors.Default;
			this.cboRegSSDecimal.Name = "cboRegSSDecimal";
			this.cboRegSSDecimal.RowSubDividerColor = System.Drawing.Color.DarkGray;
			this.cboRegSSDecimal.Size = new System.Drawing.Size(101, 22);
			this.cboRegSSDecimal.TabIndex = 5;
			this.cboRegSSDecimal.TextChanged += new System.EventHandler(this.cboRegSSDecimal_TextChanged);
			this.cboRegSSDecimal.PropBag = resources.GetString("cboRegSSDecimal.PropBag");
			// 
			// cboRegSSRateBase
			// 
			this.cboRegSSRateBase.AccessibleName = "Flow Rate Base";
			this.cboRegSSRateBase.AddItemSeparator = ';';
			this.cboRegSSRateBase.AllowColMove = false;
			this.cboRegSSRateBase.AllowSort = false;
			this.cboRegSSRateBase.AlternatingRows = true;
			this.cboRegSSRateBase.AutoSize = false;
			this.cboRegSSRateBase.Caption = "";
			this.cboRegSSRateBase.CaptionHeight = 17;
			this.cboRegSSRateBase.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal;
			this.cboRegSSRateBase.ColumnCaptionHeight = 17;
			this.cboRegSSRateBase.ColumnFooterHeight = 17;
			this.cboRegSSRateBase.ColumnHeaders = false;
			this.cboRegSSRateBase.ComboStyle = C1.Win.C1List.ComboStyleEnum.DropdownList;
			this.cboRegSSRateBase.ContentHeight = 16;
			this.cboRegSSRateBase.DataMode = C1.Win.C1List.DataModeEnum.AddItem;
			this.cboRegSSRateBase.DeadAreaBackColor = System.Drawing.Color.Empty;
			this.cboRegSSRateBase.DefColWidth = 20;
			this.cboRegSSRateBase.EditorBackColor = System.Drawing.SystemColors.Window;
			this.cboRegSSRateBase.EditorFont = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			this.cboRegSSRateBase.EditorForeColor = System.Drawing.SystemColors.WindowText;
			this.cboRegSSRateBase.EditorHeight = 16;
			this.cboRegSSRateBase.ExtendRightColumn = true;
			this.cboRegSSRateBase.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			this.cboRegSSRateBase.Images.Add(((System.Drawing.Image)(resources.GetObject("cboRegSSRateBase.Images"))));
			this.cboRegSSRateBase.ItemHeight = 15;
			this.cboRegSSRateBase.Location = new System.Drawing.Point(208, 150);
			this.cboRegSSRateBase.MatchEntryTimeout = 2000;
			this.cboRegSSRateBase.MaxDropDownItems = 20;
			this.cboRegSSRateBase.MaxLength = 32767;
			this.cboRegSSRateBase.MouseCursor = System.Windows.Forms.Cursors.Default;
			this.cboRegSSRateBase.Name = "cboRegSSRateBase";
			this.cboRegSSRateBase.RowSubDividerColor = System.Drawing.Color.DarkGray;
			this.cboRegSSRateBase.Size = new System.Drawing.Size(101, 22);
			this.cboRegSSRateBase.TabIndex = 4;
			this.cboRegSSRateBase.PropBag = resources.GetString("cboRegSSRateBase.PropBag");
			// 
			// cboRegSSUnitOfMeasure
			// 
			this.cboRegSSUnitOfMeasure.AccessibleName = "Unit of Measure";
			this.cboRegSSUnitOfMeasure.AddItemSeparator = ';';
			this.cboRegSSUnitOfMeasure.AllowColMove = false;
			this.cboRegSSUnitOfMeasure.AllowSort = false;
			this.cboRegSSUnitOfMeasure.AlternatingRows = true;
			this.cboRegSSUnitOfMeasure.AutoSize = false;
			this.cboRegSSUnitOfMeasure.Caption = "";
			this.cboRegSSUnitOfMeasure.CaptionHeight = 17;
			this.cboRegSSUnitOfMeasure.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal;
			this.cboRegSSUnitOfMeasure.ColumnCaptionHeight = 17;
			this.cboRegSSUnitOfMeasure.ColumnFooterHeight = 17;
			this.cboRegSSUnitOfMeasure.ColumnHeaders = false;
			this.cboRegSSUnitOfMeasure.ComboStyle = C1.Win.C1List.ComboStyleEnum.DropdownList;
			this.cboRegSSUnitOfMeasure.ContentHeight = 16;
			this.cboRegSSUnitOfMeasure.DataMode = C1.Win.C1List.DataModeEnum.AddItem;
			this.cboRegSSUnitOfMeasure.DeadAreaBackColor = System.Drawing.Color.Empty;
			this.cboRegSSUnitOfMeasure.DefColWidth = 20;
			this.cboRegSSUnitOfMeasure.EditorBackColor = System.Drawing.SystemColors.Window;
			this.cboRegSSUnitOfMeasure.EditorFont = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			this.cboRegSSUnitOfMeasure.EditorForeColor = System.Drawing.SystemColors.WindowText;
			this.cboRegSSUnitOfMeasure.EditorHeight = 16;
			this.cboRegSSUnitOfMeasure.ExtendRightColumn = true;
			this.cboRegSSUnitOfMeasure.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			this.cboRegSSUnitOfMeasure.Images.Add(((System.Drawing.Image)(resources.GetObject("cboRegSSUnitOfMeasure.Images"))));
			this.cboRegSSUnitOfMeasure.ItemHeight = 15;
			this.cboRegSSUnitOfMeasure.Location = new System.Drawing.Point(208, 122);
			this.cboRegSSUnitOfMeasure.MatchEntryTimeout = 2000;
			this.cboRegSSUnitOfMeasure.MaxDropDownItems = 20;
			this.cboRegSSUnitOfMeasure.MaxLength = 32767;
			this.cboRegSSUnitOfMeasure.MouseCursor = System.Windows.Forms.Cursors.Default;
			this.cboRegSSUnitOfMeasure.Name = "cboRegSSUnitOfMeasure";
			this.cboRegSSUnitOfMeasure.RowSubDividerColor = System.Drawing.Color.DarkGray;
			this.cboRegSSUnitOfMeasure.Size = new System.Drawing.Size(80, 22);
			this.cboRegSSUnitOfMeasure.TabIndex = 3;
			this.cboRegSSUnitOfMeasure.PropBag = resources.GetString("cboRegSSUnitOfMeasure.PropBag");
			// 
			// cboRegSSPrinterType
			// 
			this.cboRegSSPrinterType.AccessibleName = "Printer";
			this.cboRegSSPrinterType.AddItemSeparator = ';';
			this.cboRegSSPrinterType.AllowColMove = false;
			this.cboRegSSPrinterType.AllowSort = false;
			this.cboRegSSPrinterType.AlternatingRows = true;
			this.cboRegSSPrinterType.AutoSize = false;
			this.cboRegSSPrinterType.Caption = "";
			this.cboRegSSPrinterType.CaptionHeight = 17;
			this.cboRegSSPrinterType.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal;
			this.cboRegSSPrinterType.ColumnCaptionHeight = 17;
			this.cboRegSSPrinterType.ColumnFooterHeight = 17;
			this.cboRegSSPrinterType.ColumnHeaders = false;
			this.cboRegSSPrinterType.ComboStyle = C1.Win.C1List.ComboStyleEnum.DropdownList;
			this.cboRegSSPrinterType.ContentHeight = 16;
			this.cboRegSSPrinterType.DataMode = C1.Win.C1List.DataModeEnum.AddItem;
			this.cboRegSSPrinterType.DeadAreaBackColor = System.Drawing.Color.Empty;
			this.cboRegSSPrinterType.DefColWidth = 20;
			this.cboRegSSPrinterType.EditorBackColor = System.Drawing.SystemColors.Window;
			this.cboRegSSPrinterType.EditorFont = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			this.cboRegSSPrinterType.EditorForeColor = System.Drawing.SystemColors.WindowText;
			this.cboRegSSPrinterType.EditorHeight = 16;
			this.cboRegSSPrinterType.ExtendRightColumn = true;
			this.cboRegSSPrinterType.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			this.cboRegSSPrinterType.Images.Add(((System.Drawing.Image)(resources.GetObject("cboRegSSPrinterType.Images"))));
			this.cboRegSSPrinterType.ItemHeight = 15;
			this.cboRegSSPrinterType.Location = new System.Drawing.Point(208, 93);
			this.cboRegSSPrinterType.MatchEntryTimeout = 2000;
			this.cboRegSSPrinterType.MaxDropDownItems = 20;
			this.cboRegSSPrinterType.MaxLength = 32767;
			this.cboRegSSPrinterType.MouseCursor = System.Windows.Forms.Cursors.Default;
			this.cboRegSSPrinterType.Name = "cboRegSSPrinterType";
			this.cboRegSSPrinterType.RowSubDividerColor = System.Drawing.Color.DarkGray;
			this.cboRegSSPrinterType.Size = new System.Drawing.Size(125, 22);
			this.cboRegSSPrinterType.TabIndex = 2;
			this.cboRegSSPrinterType.PropBag = resources.GetString("cboRegSSPrinterType.PropBag");
			// 
			// cboRegSSTicketRequired
			// 
			this.cboRegSSTicketRequired.AccessibleName = "Ticket Required";
			this.cboRegSSTicketRequired.AddItemSeparator = ';';
			this.cboRegSSTicketRequired.AllowColMove = false;
			this.cboRegSSTicketRequired.AllowSort = false;
			this.cboRegSSTicketRequired.AlternatingRows = true;
			this.cboRegSSTicketRequired.AutoSize = false;
			this.cboRegSSTicketRequired.Caption = "";
			this.cboRegSSTicketRequired.CaptionHeight = 17;
			this.cboRegSSTicketRequired.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal;
			this.cboRegSSTicketRequired.ColumnCaptionHeight = 17;
			this.cboRegSSTicketRequired.ColumnFooterHeight = 17;
			this.cboRegSSTicketRequired.ColumnHeaders = false;
			this.cboRegSSTicketRequired.ComboStyle = C1.Win.C1List.ComboStyleEnum.DropdownList;
			this.cboRegSSTicketRequired.ContentHeight = 16;
			this.cboRegSSTicketRequired.DataMode = C1.Win.C1List.DataModeEnum.AddItem;
			this.cboRegSSTicketRequired.DeadAreaBackColor = System.Drawing.Color.Empty;
			this.cboRegSSTicketRequired.DefColWidth = 20;
			this.cboRegSSTicketRequired.EditorBackColor = System.Drawing.SystemColors.Window;
			this.cboRegSSTicketRequired.EditorFont = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			this.cboRegSSTicketRequired.EditorForeColor = System.Drawing.SystemColors.WindowText;
			this.cboRegSSTicketRequired.EditorHeight = 16;
			this.cboRegSSTicketRequired.ExtendRightColumn = true;
			this.cboRegSSTicketRequired.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			this.cboRegSSTicketRequired.Images.Add(((System.Drawing.Image)(resources.GetObject("cboRegSSTicketRequired.Images"))));
			this.cboRegSSTicketRequired.ItemHeight = 15;
			this.cboRegSSTicketRequired.Location = new System.Drawing.Point(208, 66);
			this.cboRegSSTicketRequired.MatchEntryTimeout = 2000;
			this.cboRegSSTicketRequired.MaxDropDownItems = 20;
			this.cboRegSSTicketRequired.MaxLength = 32767;
			this.cboRegSSTicketRequired.MouseCursor = System.Windows.Forms.Cursors.Default;
			this.cboRegSSTicketRequired.Name = "cboRegSSTicketRequired";
			this.cboRegSSTicketRequired.RowSubDividerColor = System.Drawing.Color.DarkGray;
			this.cboRegSSTicketRequired.Size = new System.Drawing.Size(52, 22);
			this.cboRegSSTicketRequired.TabIndex = 1;
			this.cboRegSSTicketRequired.PropBag = resources.GetString("cboRegSSTicketRequired.PropBag");
			// 
			// txtNewNode
			// 
			this.txtNewNode.AccessibleName = "New LCR Node Address";
			this.txtNewNode.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			this.txtNewNode.Location = new System.Drawing.Point(494, 12);
			this.txtNewNode.MaxLength = 3;
			this.txtNewNode.Name = "txtNewNode";
			this.txtNewNode.Size = new System.Drawing.Size(39, 20);
			this.txtNewNode.TabIndex = 15;
			// 
			// btnNewNode
			// 
			this.btnNewNode.Location = new System.Drawing.Point(568, 11);
			this.btnNewNode.Name = "btnNewNode";
			this.btnNewNode.Size = new System.Drawing.Size(75, 23);
			this.btnNewNode.TabIndex = 16;
			this.btnNewNode.Text = "Change";
			this.btnNewNode.UseVisualStyleBackColor = true;
			this.btnNewNode.Click += new System.EventHandler(this.btnNewNode_Click);
			// 
			// blnNewNode
			// 
			this.blnNewNode.AutoSize = true;
			this.blnNewNode.Location = new System.Drawing.Point(365, 15);
			this.blnNewNode.Name = "blnNewNode";
			this.blnNewNode.Size = new System.Drawing.Size(126, 13);
			this.blnNewNode.TabIndex = 202;
			this.blnNewNode.Text = "New LCR Node Address:";
			// 
			// btnRegSSSendTemperature
			// 
			this.btnRegSSSendTemperature.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			this.btnRegSSSendTemperature.Location = new System.Drawing.Point(568, 93);
			this.btnRegSSSendTemperature.Name = "btnRegSSSendTemperature";
			this.btnRegSSSendTemperature.Size = new System.Drawing.Size(75, 23);
			this.btnRegSSSendTemperature.TabIndex = 19;
			this.btnRegSSSendTemperature.Text = "Change";
			this.btnRegSSSendTemperature.UseVisualStyleBackColor = true;
			this.btnRegSSSendTemperature.Click += new System.EventHandler(this.btnRegSSSendTemperature_Click);
			// 
			// lblRegSSDBMNodeAddr
			// 
			this.lblRegSSDBMNodeAddr.AutoSize = true;
			this.lblRegSSDBMNodeAddr.Location = new System.Drawing.Point(387, 209);
			this.lblRegSSDBMNodeAddr.Name = "lblRegSSDBMNodeAddr";
			this.lblRegSSDBMNodeAddr.Size = new System.Drawing.Size(104, 13);
			this.lblRegSSDBMNodeAddr.TabIndex = 208;
			this.lblRegSSDBMNodeAddr.Text = "DBM Node Address:";
			// 
			// txtRegSSDBMNodeAddress
			// 
			this.txtRegSSDBMNodeAddress.AccessibleName = "DBM Node Address";
			this.txtRegSSDBMNodeAddress.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			this.txtRegSSDBMNodeAddress.Location = new System.Drawing.Point(494, 206);
			this.txtRegSSDBMNodeAddress.MaxLength = 6;
			this.txtRegSSDBMNodeAddress.Name = "txtRegSSDBMNodeAddress";
			this.txtRegSSDBMNodeAddress.Size = new System.Drawing.Size(63, 20);
			this.txtRegSSDBMNodeAddress.TabIndex = 23;
			// 
			// lblRegSSFSNodeAddr
			// 
			this.lblRegSSFSNodeAddr.AutoSize = true;
			this.lblRegSSFSNodeAddr.Location = new System.Drawing.Point(361, 235);
			this.lblRegSSFSNodeAddr.Name = "lblRegSSFSNodeAddr";
			this.lblRegSSFSNodeAddr.Size = new System.Drawing.Size(130, 13);
			this.lblRegSSFSNodeAddr.TabIndex = 210;
			this.lblRegSSFSNodeAddr.Text = "File Server Node Address:";
			// 
			// cboRegSSFSPort
			// 
			this.cboRegSSFSPort.AccessibleName = "File Server Port";
			this.cboRegSSFSPort.AddItemSeparator = ';';
			this.cboRegSSFSPort.AllowColMove = false;
			this.cboRegSSFSPort.AllowSort = false;
			this.cboRegSSFSPort.AlternatingRows = true;
			this.cboRegSSFSPort.AutoSize = false;
			this.cboRegSSFSPort.Caption = "";
			this.cboRegSSFSPort.CaptionHeight = 17;
			this.cboRegSSFSPort.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal;
			this.cboRegSSFSPort.ColumnCaptionHeight = 17;
			this.cboRegSSFSPort.ColumnFooterHeight = 17;
			this.cboRegSSFSPort.ColumnHeaders = false;
			this.cboRegSSFSPort.ComboStyle = C1.Win.C1List.ComboStyleEnum.DropdownList;
			this.cboRegSSFSPort.ContentHeight = 16;
			this.cboRegSSFSPort.DataMode = C1.Win.C1List.DataModeEnum.AddItem;
			this.cboRegSSFSPort.DeadAreaBackColor = System.Drawing.Color.Empty;
			this.cboRegSSFSPort.DefColWidth = 20;
			this.cboRegSSFSPort.EditorBackColor = System.Drawing.SystemColors.Window;
			this.cboRegSSFSPort.EditorFont = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			this.cboRegSSFSPort.EditorForeColor = System.Drawing.SystemColors.WindowText;
			this.cboRegSSFSPort.EditorHeight = 16;
			this.cboRegSSFSPort.ExtendRightColumn = true;
			this.cboRegSSFSPort.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			this.cboRegSSFSPort.Images.Add(((System.Drawing.Image)(resources.GetObject("cboRegSSFSPort.Images"))));
			this.cboRegSSFSPort.ItemHeight = 15;
			this.cboRegSSFSPort.Location = new System.Drawing.Point(494, 258);
			this.cboRegSSFSPort.MatchEntryTimeout = 2000;
			this.cboRegSSFSPort.MaxDropDownItems = 20;
			this.cboRegSSFSPort.MaxLength = 32767;
			this.cboRegSSFSPort.MouseCursor = System.Windows.Forms.Cursors.Default;
			this.cboRegSSFSPort.Name = "cboRegSSFSPort";
			this.cboRegSSFSPort.RowSubDividerColor = System.Drawing.Color.DarkGray;
			this.cboRegSSFSPort.Size = new System.Drawing.Size(45, 22);
			this.cboRegSSFSPort.TabIndex = 25;
			this.cboRegSSFSPort.PropBag = resources.GetString("cboRegSSFSPort.PropBag");
			// 
			// lblRegSSFSPort
			// 
			this.lblRegSSFSPort.AutoSize = true;
			this.lblRegSSFSPort.Location = new System.Drawing.Point(409, 262);
			this.lblRegSSFSPort.Name = "lblRegSSFSPort";
			this.lblRegSSFSPort.Size = new System.Drawing.Size(82, 13);
			this.lblRegSSFSPort.TabIndex = 212;
			this.lblRegSSFSPort.Text = "File Server Port:";
			// 
			// lblRegSSBaudRate
			// 
			this.lblRegSSBaudRate.AutoSize = true;
			this.lblRegSSBaudRate.Location = new System.Drawing.Point(430, 292);
			this.lblRegSSBaudRate.Name = "lblRegSSBaudRate";
			this.lblRegSSBaudRate.Size = new System.Drawing.Size(61, 13);
			this.lblRegSSBaudRate.TabIndex = 214;
			this.lblRegSSBaudRate.Text = "Baud Rate:";
			// 
			// lblRegSSRetries
			// 
			this.lblRegSSRetries.AutoSize = true;
			this.lblRegSSRetries.Location = new System.Drawing.Point(448, 318);
			this.lblRegSSRetries.Name = "lblRegSSRetries";
			this.lblRegSSRetries.Size = new System.Drawing.Size(43, 13);
			this.lblRegSSRetries.TabIndex = 216;
			this.lblRegSSRetries.Text = "Retries:";
			// 
			// txtRegSSRetries
			// 
			this.txtRegSSRetries.AccessibleName = "Retries";
			this.txtRegSSRetries.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			this.txtRegSSRetries.Location = new System.Drawing.Point(494, 315);
			this.txtRegSSRetries.MaxLength = 6;
			this.txtRegSSRetries.Name = "txtRegSSRetries";
			this.txtRegSSRetries.Size = new System.Drawing.Size(63, 20);
			this.txtRegSSRetries.TabIndex = 27;
			// 
			// lblRegSSTxEnable
			// 
			this.lblRegSSTxEnable.AutoSize = true;
			this.lblRegSSTxEnable.Location = new System.Drawing.Point(433, 372);
			this.lblRegSSTxEnable.Name = "lblRegSSTxEnable";
			this.lblRegSSTxEnable.Size = new System.Drawing.Size(58, 13);
			this.lblRegSSTxEnable.TabIndex = 218;
			this.lblRegSSTxEnable.Text = "Tx Enable:";
			// 
			// cboRegSSTxEnable
			// 
			this.cboRegSSTxEnable.AccessibleName = "Tx Enable";
			this.cboRegSSTxEnable.AddItemSeparator = ';';
			this.cboRegSSTxEnable.AllowColMove = false;
			this.cboRegSSTxEnable.AllowSort = false;
			this.cboRegSSTxEnable.AlternatingRows = true;
			this.cboRegSSTxEnable.AutoSize = false;
			this.cboRegSSTxEnable.Caption = "";
			this.cboRegSSTxEnable.CaptionHeight = 17;
			this.cboRegSSTxEnable.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal;
			this.cboRegSSTxEnable.ColumnCaptionHeight = 17;
			this.cboRegSSTxEnable.ColumnFooterHeight = 17;
			this.cboRegSSTxEnable.ColumnHeaders = false;
			this.cboRegSSTxEnable.ComboStyle = C1.Win.C1List.ComboStyleEnum.DropdownList;
			this.cboRegSSTxEnable.ContentHeight = 16;
			this.cboRegSSTxEnable.DataMode = C1.Win.C1List.DataModeEnum.AddItem;
			this.cboRegSSTxEnable.DeadAreaBackColor = System.Drawing.Color.Empty;
			this.cboRegSSTxEnable.DefColWidth = 20;
			this.cboRegSSTxEnable.EditorBackColor = System.Drawing.SystemColors.Window;
			this.cboRegSSTxEnable.EditorFont = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			this.cboRegSSTxEnable.EditorForeColor = System.Drawing.SystemColors.WindowText;
			this.cboRegSSTxEnable.EditorHeight = 16;
			this.cboRegSSTxEnable.ExtendRightColumn = true;
			this.cboRegSSTxEnable.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			this.cboRegSSTxEnable.Images.Add(((System.Drawing.Image)(resources.GetObject("cboRegSSTxEnable.Images"))));
			this.cboRegSSTxEnable.ItemHeight = 15;
			this.cboRegSSTxEnable.Location = new System.Drawing.Point(494, 367);
			this.cboRegSSTxEnable.MatchEntryTimeout = 2000;
			this.cboRegSSTxEnable.MaxDropDownItems = 20;
			this.cboRegSSTxEnable.MaxLength = 32767;
			this.cboRegSSTxEnable.MouseCursor = System.Windows.Forms.Cursors.Default;
			this.cboRegSSTxEnable.Name = "cboRegSSTxEnable";
			this.cboRegSSTxEnable.RowSubDividerColor = System.Drawing.Color.DarkGray;
			this.cboRegSSTxEnable.Size = new System.Drawing.Size(90, 22);
			this.cboRegSSTxEnable.TabIndex = 29;
			this.cboRegSSTxEnable.PropBag = resources.GetString("cboRegSSTxEnable.PropBag");
			// 
			// txtRegSSFSNodeAddr
			// 
			this.txtRegSSFSNodeAddr.AccessibleName = "File Server Node Address";
			this.txtRegSSFSNodeAddr.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			this.txtRegSSFSNodeAddr.Location = new System.Drawing.Point(494, 232);
			this.txtRegSSFSNodeAddr.MaxLength = 6;
			this.txtRegSSFSNodeAddr.Name = "txtRegSSFSNodeAddr";
			this.txtRegSSFSNodeAddr.Size = new System.Drawing.Size(63, 20);
			this.txtRegSSFSNodeAddr.TabIndex = 24;
			// 
			// cboRegSSFSBaudRate
			// 
			this.cboRegSSFSBaudRate.AccessibleName = "File Server Port";
			this.cboRegSSFSBaudRate.AddItemSeparator = ';';
			this.cboRegSSFSBaudRate.AllowColMove = false;
			this.cboRegSSFSBaudRate.AllowSort = false;
			this.cboRegSSFSBaudRate.AlternatingRows = true;
			this.cboRegSSFSBaudRate.AutoSize = false;
			this.cboRegSSFSBaudRate.Caption = "";
			this.cboRegSSFSBaudRate.CaptionHeight = 17;
			this.cboRegSSFSBaudRate.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal;
			this.cboRegSSFSBaudRate.ColumnCaptionHeight = 17;
			this.cboRegSSFSBaudRate.ColumnFooterHeight = 17;
			this.cboRegSSFSBaudRate.ColumnHeaders = false;
			this.cboRegSSFSBaudRate.ComboStyle = C1.Win.C1List.ComboStyleEnum.DropdownList;
			this.cboRegSSFSBaudRate.ContentHeight = 16;
			this.cboRegSSFSBaudRate.DataMode = C1.Win.C1List.DataModeEnum.AddItem;
			this.cboRegSSFSBaudRate.DeadAreaBackColor = System.Drawing.Color.Empty;
			this.cboRegSSFSBaudRate.DefColWidth = 20;
			this.cboRegSSFSBaudRate.EditorBackColor = System.Drawing.SystemColors.Window;
			this.cboRegSSFSBaudRate.EditorFont = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			this.cboRegSSFSBaudRate.EditorForeColor = System.Drawing.SystemColors.WindowText;
			this.cboRegSSFSBaudRate.EditorHeight = 16;
			this.cboRegSSFSBaudRate.ExtendRightColumn = true;
			this.cboRegSSFSBaudRate.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			this.cboRegSSFSBaudRate.Images.Add(((System.Drawing.Image)(resources.GetObject("cboRegSSFSBaudRate.Images"))));
			this.cboRegSSFSBaudRate.ItemHeight = 15;
			this.cboRegSSFSBaudRate.Location = new System.Drawing.Point(494, 287);
			this.cboRegSSFSBaudRate.MatchEntryTimeout = 2000;
			this.cboRegSSFSBaudRate.MaxDropDownItems = 20;
			this.cboRegSSFSBaudRate.MaxLength = 32767;
			this.cboRegSSFSBaudRate.MouseCursor = System.Windows.Forms.Cursors.Default;
			this.cboRegSSFSBaudRate.Name = "cboRegSSFSBaudRate";
			this.cboRegSSFSBaudRate.RowSubDividerColor = System.Drawing.Color.DarkGray;
			this.cboRegSSFSBaudRate.Size = new System.Drawing.Size(76, 22);
			this.cboRegSSFSBaudRate.TabIndex = 26;
			this.cboRegSSFSBaudRate.PropBag = resources.GetString("cboRegSSFSBaudRate.PropBag");
			// 
			// txtRegSSTimeout
			// 
			this.txtRegSSTimeout.AccessibleName = "Timeout";
			this.txtRegSSTimeout.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			this.txtRegSSTimeout.Location = new System.Drawing.Point(494, 341);
			this.txtRegSSTimeout.MaxLength = 6;
			this.txtRegSSTimeout.Name = "txtRegSSTimeout";
			this.txtRegSSTimeout.Size = new System.Drawing.Size(63, 20);
			this.txtRegSSTimeout.TabIndex = 28;
			// 
			// lblRegSSTimeout
			// 
			this.lblRegSSTimeout.AutoSize = true;
			this.lblRegSSTimeout.Location = new System.Drawing.Point(443, 344);
			this.lblRegSSTimeout.Name = "lblRegSSTimeout";
			this.lblRegSSTimeout.Size = new System.Drawing.Size(48, 13);
			this.lblRegSSTimeout.TabIndex = 225;
			this.lblRegSSTimeout.Text = "Timeout:";
			// 
			// uclSystemSetup
			// 
			this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
			this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
			this.Controls.Add(this.lblRegSSTimeout);
			this.Controls.Add(this.txtRegSSTimeout);
			this.Controls.Add(this.cboRegSSFSBaudRate);
			this.Controls.Add(this.txtRegSSFSNodeAddr);
			this.Controls.Add(this.cboRegSSTxEnable);
			this.Controls.Add(this.lblRegSSTxEnable);
			this.Controls.Add(this.txtRegSSRetries);
			this.Controls.Add(this.lblRegSSRetries);
			this.Controls.Add(this.lblRegSSBaudRate);
			this.Controls.Add(this.lblRegSSFSPort);
			this.Controls.Add(this.cboRegSSFSPort);
			this.Controls.Add(this.lblRegSSFSNodeAddr);
			this.Controls.Add(this.txtRegSSDBMNodeAddress);
			this.Controls.Add(this.lblRegSSDBMNodeAddr);
			this.Controls.Add(this.btnRegSSSendTemperature);
			this.Controls.Add(this.txtNewNode);
			this.Controls.Add(this.btnNewNode);
			this.Controls.Add(this.blnNewNode);
			this.Controls.Add(this.cboRegSSDefaultDeliveryScreen);
			this.Controls.Add(this.cboRegSSTemperatureUnits);
			this.Controls.Add(this.cboRegSSFlowDirection);
			this.Controls.Add(this.cboRegSSResidual);
			this.Controls.Add(this.cboRegSSDecimal);
			this.Controls.Add(this.cboRegSSRateBase);
			this.Controls.Add(this.cboRegSSUnitOfMeasure);
			this.Controls.Add(this.cboRegSSPrinterType);
			this.Controls.Add(this.cboRegSSTicketRequired);
			this.Controls.Add(this.btnPOSSSApplyToLCR);
			this.Controls.Add(this.btnRegSSCancel);
			this.Controls.Add(this.txtRegSSDPTransducerShutdown);
			this.Controls.Add(this.lblRegSSDPTransducerShutdown);
			this.Controls.Add(this.lblRegSSDefaultDeliveryScreen);
			this.Controls.Add(this.txtRegSSTemperatureOffset);
			this.Controls.Add(this.txtRegSSTemperature);
			this.Controls.Add(this.txtRegSSRTDOffset);
			this.Controls.Add(this.txtRegSSRTDSlope);
			this.Controls.Add(this.txtRegSSCalibrationDistance);
			this.Controls.Add(this.txtRegSSOdometer);
			this.Controls.Add(this.txtRegSSPulsesPerDistance);
			this.Controls.Add(this.lblRegSSTemperature);
			this.Controls.Add(this.lblRegSSTemperatureOffset);
			this.Controls.Add(this.lblRegSSTemperatureUnits);
			this.Controls.Add(this.lblRegSSRTDSlope);
			this.Controls.Add(this.lblRegSSRTDOffset);
			this.Controls.Add(this.lblRegSSTicketRequired);
			this.Controls.Add(this.lblRegSSPrinterType);
			this.Controls.Add(this.lblRegSSUnitsOfMeasure);
			this.Controls.Add(this.lblRegSSRateBase);
			this.Controls.Add(this.lblRegSSDecimal);
			this.Controls.Add(this.lblRegSSResidual);
			this.Controls.Add(this.lblRegSSPulsesPerDistance);
			this.Controls.Add(this.lblRegSSCalibrationDistance);
			this.Controls.Add(this.lblRegSSOdometer);
			this.Controls.Add(this.lblRegSSFlowDirection);
			this.Controls.Add(this.txtRegSSMeterID);
			this.Controls.Add(this.lblRegSSMeterID);
			this.Name = "uclSystemSetup";
			this.Size = new System.Drawing.Size(769, 443);
			((System.ComponentModel.ISupportInitialize)(this.cboRegSSDefaultDeliveryScreen)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.cboRegSSTemperatureUnits)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.cboRegSSFlowDirection)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.cboRegSSResidual)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.cboRegSSDecimal)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.cboRegSSRateBase)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.cboRegSSUnitOfMeasure)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.cboRegSSPrinterType)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.cboRegSSTicketRequired)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.cboRegSSFSPort)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.cboRegSSTxEnable)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.cboRegSSFSBaudRate)).EndInit();
			this.ResumeLayout(false);
			this.PerformLayout();
		}
		#endregion

		private System.Windows.Forms.TextBox txtRegSSTemperatureOffset;
		private System.Windows.Forms.TextBox txtRegSSTemperature;
		private System.Windows.Forms.TextBox txtRegSSRTDOffset;
		private System.Windows.Forms.TextBox txtRegSSRTDSlope;
		private System.Windows.Forms.TextBox txtRegSSCalibrationDistance;
		private System.Windows.Forms.TextBox txtRegSSOdometer;
		private System.Windows.Forms.TextBox txtRegSSPulsesPerDistance;
		private System.Windows.Forms.Label lblRegSSTemperature;
		private System.Windows.Forms.Label lblRegSSTemperatureOffset;
		private System.Windows.Forms.Label lblRegSSTemperatureUnits;
		private System.Windows.Forms.Label lblRegSSRTDSlope;
		private System.Windows.Forms.Label lblRegSSRTDOffset;
		private System.Windows.Forms.Label lblRegSSTicketRequired;
		private System.Windows.Forms.Label lblRegSSPrinterType;
		private System.Windows.Forms.Label lblRegSSUnitsOfMeasure;
		private System.Windows.Forms.Label lblRegSSRateBase;
		private System.Windows.Forms.Label lblRegSSDecimal;
		private System.Windows.Forms.Label lblRegSSResidual;
		private System.Windows.Forms.Label lblRegSSPulsesPerDistance;
		private System.Windows.Forms.Label lblRegSSCalibrationDistance;
		private System.Windows.Forms.Label lblRegSSOdometer;
		private System.Windows.Forms.Label lblRegSSFlowDirection;
		private System.Windows.Forms.TextBox txtRegSSMeterID;
		private System.Windows.Forms.Label lblRegSSMeterID;
		private System.Windows.Forms.Label lblRegSSDefaultDeliveryScreen;
		private System.Windows.Forms.TextBox txtRegSSDPTransducerShutdown;
		private System.Windows.Forms.Label lblRegSSDPTransducerShutdown;
		private System.Windows.Forms.Button btnRegSSCancel;
		private System.Windows.Forms.Button btnPOSSSApplyToLCR;
		private C1.Win.C1List.C1Combo cboRegSSTicketRequired;
		private C1.Win.C1List.C1Combo cboRegSSPrinterType;
		private C1.Win.C1List.C1Combo cboRegSSUnitOfMeasure;
		private C1.Win.C1List.C1Combo cboRegSSRateBase;
		private C1.Win.C1List.C1Combo cboRegSSDecimal;
		private C1.Win.C1List.C1Combo cboRegSSResidual;
		private C1.Win.C1List.C1Combo cboRegSSFlowDirection;
		private C1.Win.C1List.C1Combo cboRegSSTemperatureUnits;
		private C1.Win.C1List.C1Combo cboRegSSDefaultDeliveryScreen;
		private System.Windows.Forms.TextBox txtNewNode;
		private System.Windows.Forms.Button btnNewNode;
		private System.Windows.Forms.Label blnNewNode;
		private System.Windows.Forms.ToolTip ttpSystemSetup;
		private System.Windows.Forms.Button btnRegSSSendTemperature;
		private System.Windows.Forms.Label lblRegSSDBMNodeAddr;
		private System.Windows.Forms.TextBox txtRegSSDBMNodeAddress;
		private System.Windows.Forms.Label lblRegSSFSNodeAddr;
		private C1.Win.C1List.C1Combo cboRegSSFSPort;
		private System.Windows.Forms.Label lblRegSSFSPort;
		private System.Windows.Forms.Label lblRegSSBaudRate;
		private System.Windows.Forms.Label lblRegSSRetries;
		private System.Windows.Forms.TextBox txtRegSSRetries;
		private System.Windows.Forms.Label lblRegSSTxEnable;
		private C1.Win.C1List.C1Combo cboRegSSTxEnable;
		private System.Windows.Forms.TextBox txtRegSSFSNodeAddr;
		private C1.Win.C1List.C1Combo cboRegSSFSBaudRate;
		private System.Windows.Forms.TextBox txtRegSSTimeout;
		private System.Windows.Forms.Label lblRegSSTimeout;
	}
}
