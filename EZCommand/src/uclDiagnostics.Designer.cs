namespace EZCommand
{
    partial class uclDiagnostics
    {
        private System.ComponentModel.IContainer components = null;

        private void InitializeComponent()
        {
            this.gbxRegDiagDeliveryCode = new System.Windows.Forms.GroupBox();
            this.txtRegDiagFlowActive = new System.Windows.Forms.TextBox();
            this.txtRegDiagDeliveryActive = new System.Windows.Forms.TextBox();
            this.txtRegDiagGrossPresetsActive = new System.Windows.Forms.TextBox();
            this.txtRegDiagNetPresetActive = new System.Windows.Forms.TextBox();
            this.txtRegDiagStopGrossPreset = new System.Windows.Forms.TextBox();
            this.txtRegDiagStopNetPreset = new System.Windows.Forms.TextBox();
            this.txtRegDiagVCFActive = new System.Windows.Forms.TextBox();
            this.txtRegDiagS1Closed = new System.Windows.Forms.TextBox();
            this.txtRegDiagDeliveryBeginning = new System.Windows.Forms.TextBox();
            this.txtRegDiagNewDeliveryQueue = new System.Windows.Forms.TextBox();
            this.txtRegDiagInitWarning = new System.Windows.Forms.TextBox();
            this.txtRegDiagConfigurationEvent = new System.Windows.Forms.TextBox();
            this.txtRegDiagCalibrationEvent = new System.Windows.Forms.TextBox();
            this.txtRegDiagShiftTicketCode = new System.Windows.Forms.TextBox();
            this.txtRegDiagDeliveryTicketCode = new System.Windows.Forms.TextBox();
            this.lblRegDiagInitWarning = new System.Windows.Forms.Label();
            this.lblRegDiagCalibrationEvent = new System.Windows.Forms.Label();
            this.lblRegDiagStopGrossPreset = new System.Windows.Forms.Label();
            this.lblRegDiagGrossPresetsActive = new System.Windows.Forms.Label();
            this.lblRegDiagDeliveryActive = new System.Windows.Forms.Label();
            this.lblRegDiagFlowActive = new System.Windows.Forms.Label();
            this.lblRegDiagShiftTicketCode = new System.Windows.Forms.Label();
            this.lblRegDiagDeliveryTicketCode = new System.Windows.Forms.Label();
            this.lblRegDiagVCFActive = new System.Windows.Forms.Label();
            this.lblRegDiagS1Closed = new System.Windows.Forms.Label();
            this.lblRegDiagDeliveryBeginning = new System.Windows.Forms.Label();
            this.lblRegDiagNewDeliveryQueue = new System.Windows.Forms.Label();
            this.lblRegDiagConfigurationEvent = new System.Windows.Forms.Label();
            this.lblRegDiagStopNetPreset = new System.Windows.Forms.Label();
            this.lblRegDiagNetPresetActive = new System.Windows.Forms.Label();
            this.gbxRegDiagDeliveryStatus = new System.Windows.Forms.GroupBox();
            this.txtRegDiagNoFlowStop = new System.Windows.Forms.TextBox();
            this.txtRegDiagStopPause = new System.Windows.Forms.TextBox();
            this.txtRegDiagTemperature = new System.Windows.Forms.TextBox();
            this.txtRegDiagWatchdog = new System.Windows.Forms.TextBox();
            this.txtRegDiagVCFSetup = new System.Windows.Forms.TextBox();
            this.txtRegDiagVCFDomain = new System.Windows.Forms.TextBox();
            this.txtRegDiagMeterCalibration = new System.Windows.Forms.TextBox();
            this.txtRegDiagPulserFailure = new System.Windows.Forms.TextBox();
            this.txtRegDiagPresetStop = new System.Windows.Forms.TextBox();
            this.txtRegDiagPrintEnd = new System.Windows.Forms.TextBox();
            this.txtRegDiagPowerFailure = new System.Windows.Forms.TextBox();
            this.txtRegDiagPresetError = new System.Windows.Forms.TextBox();
            this.txtRegDiagRS232LapPad = new System.Windows.Forms.TextBox();
            this.txtRegDiagPrinter = new System.Windows.Forms.TextBox();
            this.txtRegDiagDataAccess = new System.Windows.Forms.TextBox();
            this.txtRegDiagROMCheck = new System.Windows.Forms.TextBox();
            this.lblRegDiagPowerFailure = new System.Windows.Forms.Label();
            this.lblRegDiagPrinter = new System.Windows.Forms.Label();
            this.lblRegDiagDataAccess = new System.Windows.Forms.Label();
            this.lblRegDiagPulserFailure = new System.Windows.Forms.Label();
            this.lblRegDiagVCFDomain = new System.Windows.Forms.Label();
            this.lblRegDiagVCFSetup = new System.Windows.Forms.Label();
            this.lblRegDiagWatchdog = new System.Windows.Forms.Label();
            this.lblRegDiagTemperature = new System.Windows.Forms.Label();
            this.lblRegDiagROMCheck = new System.Windows.Forms.Label();
            this.lblRegDiagNoFlowStop = new System.Windows.Forms.Label();
            this.lblRegDiagStopPause = new System.Windows.Forms.Label();
            this.lblRegDiagPrintEnd = new System.Windows.Forms.Label();
            this.lblRegDiagPresetError = new System.Windows.Forms.Label();
            this.lblRegDiagRS232LapPad = new System.Windows.Forms.Label();
            this.lblRegDiagPresetStop = new System.Windows.Forms.Label();
            this.lblRegDiagMeterCalibration = new System.Windows.Forms.Label();
            this.gbxRegDiagPrinterStatus = new System.Windows.Forms.GroupBox();
            this.txtRegDiagDeliveryTicket = new System.Windows.Forms.TextBox();
            this.txtRegDiagShiftTicket = new System.Windows.Forms.TextBox();
            this.txtRegDiagDiagnosticTicket = new System.Windows.Forms.TextBox();
            this.txtRegDiagPassThroughTicket = new System.Windows.Forms.TextBox();
            this.txtRegDiagPrinterError = new System.Windows.Forms.TextBox();
            this.txtRegDiagPrinterBusy = new System.Windows.Forms.TextBox();
            this.lblRegDiagShiftTicket = new System.Windows.Forms.Label();
            this.lblRegDiagDiagnosticTicket = new System.Windows.Forms.Label();
            this.lblRegDiagPrinterBusy = new System.Windows.Forms.Label();
            this.lblRegDiagPrinterError = new System.Windows.Forms.Label();
            this.lblRegDiagPassThroughTicket = new System.Windows.Forms.Label();
            this.lblRegDiagDeliveryTicket = new System.Windows.Forms.Label();
            this.gbxRegDiagMachineStatus = new System.Windows.Forms.GroupBox();
            this.txtRegDiagSwitch = new System.Windows.Forms.TextBox();
            this.txtRegDiagLCRState = new System.Windows.Forms.TextBox();
            this.txtRegDiagPrinting = new System.Windows.Forms.TextBox();
            this.txtRegDiagOtherError = new System.Windows.Forms.TextBox();
            this.lblRegDiagOtherError = new System.Windows.Forms.Label();
            this.lblRegDiagPrinting = new System.Windows.Forms.Label();
            this.lblRegDiagLCRState = new System.Windows.Forms.Label();
            this.lblRegDiagSwitch = new System.Windows.Forms.Label();
            this.gbxRegDiagDiagnostics = new System.Windows.Forms.GroupBox();
            this.txtRegDiagBootLoader = new System.Windows.Forms.TextBox();
            this.lblRegDiagBootLoader = new System.Windows.Forms.Label();
            this.txtRegDiagSupplyVoltage = new System.Windows.Forms.TextBox();
            this.txtRegDiagFlowRate = new System.Windows.Forms.TextBox();
            this.txtRegDiagSoftware = new System.Windows.Forms.TextBox();
            this.txtRegDiagLanguage = new System.Windows.Forms.TextBox();
            this.txtRegDiagTicket = new System.Windows.Forms.TextBox();
            this.lblRegDiagLanguage = new System.Windows.Forms.Label();
            this.lblRegDiagSoftware = new System.Windows.Forms.Label();
            this.lblRegDiagSupplyVoltage = new System.Windows.Forms.Label();
            this.lblRegDiagFlowRate = new System.Windows.Forms.Label();
            this.lblRegDiagTicket = new System.Windows.Forms.Label();
            this.lblRegDiagPulserFaults = new System.Windows.Forms.Label();
            this.txtRegDiagPulserFaults = new System.Windows.Forms.TextBox();
            this.gbxRegDiagCalibStatus = new System.Windows.Forms.GroupBox();
            this.txtRegSSConfigurationEvent = new System.Windows.Forms.TextBox();
            this.txtRegSSLastCalibration = new System.Windows.Forms.TextBox();
            this.txtRegSSCalibrationNumber = new System.Windows.Forms.TextBox();
            this.txtRegSSCalibrationEvent = new System.Windows.Forms.TextBox();
            this.lblRegSSLastCalibration = new System.Windows.Forms.Label();
            this.lblRegSSCalibrationNumber = new System.Windows.Forms.Label();
            this.lblRegSSCalibrationEvent = new System.Windows.Forms.Label();
            this.lblRegSSConfigurationEvent = new System.Windows.Forms.Label();
            this.gbxRegDiagDeliveryCode.SuspendLayout();
            this.gbxRegDiagDeliveryStatus.SuspendLayout();
            this.gbxRegDiagPrinterStatus.SuspendLayout();
            this.gbxRegDiagMachineStatus.SuspendLayout();
            this.gbxRegDiagDiagnostics.SuspendLayout();
            this.gbxRegDiagCalibStatus.SuspendLayout();
            this.SuspendLayout();

            // gbxRegDiagDeliveryCode
            this.gbxRegDiagDeliveryCode.Controls.Add(this.txtRegDiagFlowActive);
            this.gbxRegDiagDeliveryCode.Controls.Add(this.txtRegDiagDeliveryActive);
            this.gbxRegDiagDeliveryCode.Controls.Add(this.txtRegDiagGrossPresetsActive);
            this.gbxRegDiagDeliveryCode.Controls.Add(this.txtRegDiagNetPresetActive);
            this.gbxRegDiagDeliveryCode.Controls.Add(this.txtRegDiagStopGrossPreset);
            this.gbxRegDiagDeliveryCode.Controls.Add(this.txtRegDiagStopNetPreset);
            this.gbxRegDiagDeliveryCode.Controls.Add(this.txtRegDiagVCFActive);
            this.gbxRegDiagDeliveryCode.Controls.Add(this.txtRegDiagS1Closed);
            this.gbxRegDiagDeliveryCode.Controls.Add(this.txtRegDiagDeliveryBeginning);
            this.gbxRegDiagDeliveryCode.Controls.Add(this.txtRegDiagNewDeliveryQueue);
            this.gbxRegDiagDeliveryCode.Controls.Add(this.txtRegDiagInitWarning);
            this.gbxRegDiagDeliveryCode.Controls.Add(this.txtRegDiagConfigurationEvent);
            this.gbxRegDiagDeliveryCode.Controls.Add(this.txtRegDiagCalibrationEvent);
            this.gbxRegDiagDeliveryCode.Controls.Add(this.txtRegDiagShiftTicketCode);
            this.gbxRegDiagDeliveryCode.Controls.Add(this.txtRegDiagDeliveryTicketCode);
            this.gbxRegDiagDeliveryCode.Controls.Add(this.lblRegDiagInitWarning);
            this.gbxRegDiagDeliveryCode.Controls.Add(this.lblRegDiagCalibrationEvent);
            this.gbxRegDiagDeliveryCode.Controls.Add(this.lblRegDiagStopGrossPreset);
            this.gbxRegDiagDeliveryCode.Controls.Add(this.lblRegDiagGrossPresetsActive);
            this.gbxRegDiagDeliveryCode.Controls.Add(this.lblRegDiagDeliveryActive);
            this.gbxRegDiagDeliveryCode.Controls.Add(this.lblRegDiagFlowActive);
            this.gbxRegDiagDeliveryCode.Controls.Add(this.lblRegDiagShiftTicketCode);
            this.gbxRegDiagDeliveryCode.Controls.Add(this.lblRegDiagDeliveryTicketCode);
            this.gbxRegDiagDeliveryCode.Controls.Add(this.lblRegDiagVCFActive);
            this.gbxRegDiagDeliveryCode.Controls.Add(this.lblRegDiagS1Closed);
            this.gbxRegDiagDeliveryCode.Controls.Add(this.lblRegDiagDeliveryBeginning);
            this.gbxRegDiagDeliveryCode.Controls.Add(this.lblRegDiagNewDeliveryQueue);
            this.gbxRegDiagDeliveryCode.Controls.Add(this.lblRegDiagConfigurationEvent);
            this.gbxRegDiagDeliveryCode.Controls.Add(this.lblRegDiagStopNetPreset);
            this.gbxRegDiagDeliveryCode.Controls.Add(this.lblRegDiagNetPresetActive);
            this.gbxRegDiagDeliveryCode.Location = new System.Drawing.Point(419, 231);
            this.gbxRegDiagDeliveryCode.Name = "gbxRegDiagDeliveryCode";
            this.gbxRegDiagDeliveryCode.Size = new System.Drawing.Size(342, 204);
            this.gbxRegDiagDeliveryCode.TabIndex = 5;
            this.gbxRegDiagDeliveryCode.TabStop = false;
            this.gbxRegDiagDeliveryCode.Text = "Delivery Code";

            // txtRegDiagFlowActive
            this.txtRegDiagFlowActive.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            this.txtRegDiagFlowActive.Location = new System.Drawing.Point(117, 67);
            this.txtRegDiagFlowActive.Name = "txtRegDiagFlowActive";
            this.txtRegDiagFlowActive.ReadOnly = true;
            this.txtRegDiagFlowActive.Size = new System.Drawing.Size(33, 20);
            this.txtRegDiagFlowActive.TabIndex = 4;
            this.txtRegDiagFlowActive.TabStop = false;

            // txtRegDiagDeliveryActive
            this.txtRegDiagDeliveryActive.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            this.txtRegDiagDeliveryActive.Location = new System.Drawing.Point(117, 89);
            this.txtRegDiagDeliveryActive.Name = "txtRegDiagDeliveryActive";
            this.txtRegDiagDeliveryActive.ReadOnly = true;
            this.txtRegDiagDeliveryActive.Size = new System.Drawing.Size(33, 20);
            this.txtRegDiagDeliveryActive.TabIndex = 6;
            this.txtRegDiagDeliveryActive.TabStop = false;

            // txtRegDiagGrossPresetsActive
            this.txtRegDiagGrossPresetsActive.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            this.txtRegDiagGrossPresetsActive.Location = new System.Drawing.Point(117, 111);
            this.txtRegDiagGrossPresetsActive.Name = "txtRegDiagGrossPresetsActive";
            this.txtRegDiagGrossPresetsActive.ReadOnly = true;
            this.txtRegDiagGrossPresetsActive.Size = new System.Drawing.Size(33, 20);
            this.txtRegDiagGrossPresetsActive.TabIndex = 8;
            this.txtRegDiagGrossPresetsActive.TabStop = false;

            // txtRegDiagNetPresetActive
            this.txtRegDiagNetPresetActive.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            this.txtRegDiagNetPresetActive.Location = new System.Drawing.Point(117, 133);
            this.txtRegDiagNetPresetActive.Name = "txtRegDiagNetPresetActive";
            this.txtRegDiagNetPresetActive.ReadOnly = true;
            this.txtRegDiagNetPresetActive.Size = new System.Drawing.Size(33, 20);
            this.txtRegDiagNetPresetActive.TabIndex = 10;
            this.txtRegDiagNetPresetActive.TabStop = false;

            // txtRegDiagStopGrossPreset
            this.txtRegDiagStopGrossPreset.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            this.txtRegDiagStopGrossPreset.Location = new System.Drawing.Point(117, 155);
            this.txtRegDiagStopGrossPreset.Name = "txtRegDiagStopGrossPreset";
            this.txtRegDiagStopGrossPreset.ReadOnly = true;
            this.txtRegDiagStopGrossPreset.Size = new System.Drawing.Size(33, 20);
            this.txtRegDiagStopGrossPreset.TabIndex = 12;
            this.txtRegDiagStopGrossPreset.TabStop = false;

            // txtRegDiagStopNetPreset
            this.txtRegDiagStopNetPreset.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            this.txtRegDiagStopNetPreset.Location = new System.Drawing.Point(117, 177);
            this.txtRegDiagStopNetPreset.Name = "txtRegDiagStopNetPreset";
            this.txtRegDiagStopNetPreset.ReadOnly = true;
            this.txtRegDiagStopNetPreset.Size = new System.Drawing.Size(33, 20);
            this.txtRegDiagStopNetPreset.TabIndex = 14;
            this.txtRegDiagStopNetPreset.TabStop = false;

            // txtRegDiagVCFActive
            this.txtRegDiagVCFActive.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            this.txtRegDiagVCFActive.Location = new System.Drawing.Point(273, 23);
            this.txtRegDiagVCFActive.Name = "txtRegDiagVCFActive";
            this.txtRegDiagVCFActive.ReadOnly = true;
            this.txtRegDiagVCFActive.Size = new System.Drawing.Size(33, 20);
            this.txtRegDiagVCFActive.TabIndex = 1;
            this.txtRegDiagVCFActive.TabStop = false;

            // txtRegDiagS1Closed
            this.txtRegDiagS1Closed.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            this.txtRegDiagS1Closed.Location = new System.Drawing.Point(273, 45);
            this.txtRegDiagS1Closed.Name = "txtRegDiagS1Closed";
            this.txtRegDiagS1Closed.ReadOnly = true;
            this.txtRegDiagS1Closed.Size = new System.Drawing.Size(33, 20);
            this.txtRegDiagS1Closed.TabIndex = 3;
            this.txtRegDiagS1Closed.TabStop = false;

            // txtRegDiagDeliveryBeginning
            this.txtRegDiagDeliveryBeginning.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            this.txtRegDiagDeliveryBeginning.Location = new System.Drawing.Point(273, 67);
            this.txtRegDiagDeliveryBeginning.Name = "txtRegDiagDeliveryBeginning";
            this.txtRegDiagDeliveryBeginning.ReadOnly = true;
            this.txtRegDiagDeliveryBeginning.Size = new System.Drawing.Size(33, 20);
            this.txtRegDiagDeliveryBeginning.TabIndex = 5;
            this.txtRegDiagDeliveryBeginning.TabStop = false;

            // txtRegDiagNewDeliveryQueue
            this.txtRegDiagNewDeliveryQueue.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            this.txtRegDiagNewDeliveryQueue.Location = new System.Drawing.Point(273, 89);
            this.txtRegDiagNewDeliveryQueue.Name = "txtRegDiagNewDeliveryQueue";
            this.txtRegDiagNewDeliveryQueue.ReadOnly = true;
            this.txtRegDiagNewDeliveryQueue.Size = new System.Drawing.Size(33, 20);
            this.txtRegDiagNewDeliveryQueue.TabIndex = 7;
            this.txtRegDiagNewDeliveryQueue.TabStop = false;

            // txtRegDiagInitWarning
            this.txtRegDiagInitWarning.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            this.txtRegDiagInitWarning.Location = new System.Drawing.Point(273, 111);
            this.txtRegDiagInitWarning.Name = "txtRegDiagInitWarning";
            this.txtRegDiagInitWarning.ReadOnly = true;
            this.txtRegDiagInitWarning.Size = new System.Drawing.Size(33, 20);
            this.txtRegDiagInitWarning.TabIndex = 9;
            this.txtRegDiagInitWarning.TabStop = false;

            // txtRegDiagConfigurationEvent
            this.txtRegDiagConfigurationEvent.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            this.txtRegDiagConfigurationEvent.Location = new System.Drawing.Point(273, 133);
            this.txtRegDiagConfigurationEvent.Name = "txtRegDiagConfigurationEvent";
            this.txtRegDiagConfigurationEvent.ReadOnly = true;
            this.txtRegDiagConfigurationEvent.Size = new System.Drawing.Size(33, 20);
            this.txtRegDiagConfigurationEvent.TabIndex = 11;
            this.txtRegDiagConfigurationEvent.TabStop = false;

            // txtRegDiagCalibrationEvent
            this.txtRegDiagCalibrationEvent.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            this.txtRegDiagCalibrationEvent.Location = new System.Drawing.Point(273, 155);
            this.txtRegDiagCalibrationEvent.Name = "txtRegDiagCalibrationEvent";
            this.txtRegDiagCalibrationEvent.ReadOnly = true;
            this.txtRegDiagCalibrationEvent.Size = new System.Drawing.Size(33, 20);
            this.txtRegDiagCalibrationEvent.TabIndex = 13;
            this.txtRegDiagCalibrationEvent.TabStop = false;

            // txtRegDiagShiftTicketCode
            this.txtRegDiagShiftTicketCode.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            this.txtRegDiagShiftTicketCode.Location = new System.Drawing.Point(117, 45);
            this.txtRegDiagShiftTicketCode.Name = "txtRegDiagShiftTicketCode";
            this.txtRegDiagShiftTicketCode.ReadOnly = true;
            this.txtRegDiagShiftTicketCode.Size = new System.Drawing.Size(33, 20);
            this.txtRegDiagShiftTicketCode.TabIndex = 2;
            this.txtRegDiagShiftTicketCode.TabStop = false;

            // txtRegDiagDeliveryTicketCode
            this.txtRegDiagDeliveryTicketCode.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            this.txtRegDiagDeliveryTicketCode.Location = new System.Drawing.Point(117, 23);
            this.txtRegDiagDeliveryTicketCode.Name = "txtRegDiagDeliveryTicketCode";
            this.txtRegDiagDeliveryTicketCode.ReadOnly = true;
            this.txtRegDiagDeliveryTicketCode.Size = new System.Drawing.Size(33, 20);
            this.txtRegDiagDeliveryTicketCode.TabIndex = 0;
            this.txtRegDiagDeliveryTicketCode.TabStop = false;

            // lblRegDiagInitWarning
            this.lblRegDiagInitWarning.AutoSize = true;
            this.lblRegDiagInitWarning.Location = new System.Drawing.Point(201, 114);
            this.lblRegDiagInitWarning.Name = "lblRegDiagInitWarning";
            this.lblRegDiagInitWarning.Size = new System.Drawing.Size(70, 13);
            this.lblRegDiagInitWarning.TabIndex = 15;
            this.lblRegDiagInitWarning.Text = "Init Warning?";

            // lblRegDiagCalibrationEvent
            this.lblRegDiagCalibrationEvent.AutoSize = true;
            this.lblRegDiagCalibrationEvent.Location = new System.Drawing.Point(235, 159);
            this.lblRegDiagCalibrationEvent.Name = "lblRegDiagCalibrationEvent";
            this.lblRegDiagCalibrationEvent.Size = new System.Drawing.Size(36, 13);
            this.lblRegDiagCalibrationEvent.TabIndex = 14;
            this.lblRegDiagCalibrationEvent.Text = "Calib?";

            // lblRegDiagStopGrossPreset
            this.lblRegDiagStopGrossPreset.AutoSize = true;
            this.lblRegDiagStopGrossPreset.Location = new System.Drawing.Point(14, 158);
            this.lblRegDiagStopGrossPreset.Name = "lblRegDiagStopGrossPreset";
            this.lblRegDiagStopGrossPreset.Size = new System.Drawing.Size(100, 13);
            this.lblRegDiagStopGrossPreset.TabIndex = 13;
            this.lblRegDiagStopGrossPreset.Text = "Stop/Gross Preset?";

            // lblRegDiagGrossPresetsActive
            this.lblRegDiagGrossPresetsActive.AutoSize = true;
            this.lblRegDiagGrossPresetsActive.Location = new System.Drawing.Point(3, 114);
            this.lblRegDiagGrossPresetsActive.Name = "lblRegDiagGrossPresetsActive";
            this.lblRegDiagGrossPresetsActive.Size = new System.Drawing.Size(111, 13);
            this.lblRegDiagGrossPresetsActive.TabIndex = 12;
            this.lblRegDiagGrossPresetsActive.Text = "Gross Presets Active?";

            // lblRegDiagDeliveryActive
            this.lblRegDiagDeliveryActive.AutoSize = true;
            this.lblRegDiagDeliveryActive.Location = new System.Drawing.Point(30, 92);
            this.lblRegDiagDeliveryActive.Name = "lblRegDiagDeliveryActive";
            this.lblRegDiagDeliveryActive.Size = new System.Drawing.Size(84, 13);
            this.lblRegDiagDeliveryActive.TabIndex = 11;
            this.lblRegDiagDeliveryActive.Text = "Delivery Active?";

            // lblRegDiagFlowActive
            this.lblRegDiagFlowActive.AutoSize = true;
            this.lblRegDiagFlowActive.Location = new System.Drawing.Point(46, 70);
            this.lblRegDiagFlowActive.Name = "lblRegDiagFlowActive";
            this.lblRegDiagFlowActive.Size = new System.Drawing.Size(68, 13);
            this.lblRegDiagFlowActive.TabIndex = 10;
            this.lblRegDiagFlowActive.Text = "Flow Active?";

            // lblRegDiagShiftTicketCode
            this.lblRegDiagShiftTicketCode.AutoSize = true;
            this.lblRegDiagShiftTicketCode.Location = new System.Drawing.Point(47, 48);
            this.lblRegDiagShiftTicketCode.Name = "lblRegDiagShiftTicketCode";
            this.lblRegDiagShiftTicketCode.Size = new System.Drawing.Size(67, 13);
            this.lblRegDiagShiftTicketCode.TabIndex = 9;
            this.lblRegDiagShiftTicketCode.Text = "Shift Ticket?";

            // lblRegDiagDeliveryTicketCode
            this.lblRegDiagDeliveryTicketCode.AutoSize = true;
            this.lblRegDiagDeliveryTicketCode.Location = new System.Drawing.Point(30, 26);
            this.lblRegDiagDeliveryTicketCode.Name = "lblRegDiagDeliveryTicketCode";
            this.lblRegDiagDeliveryTicketCode.Size = new System.Drawing.Size(84, 13);
            this.lblRegDiagDeliveryTicketCode.TabIndex = 8;
            this.lblRegDiagDeliveryTicketCode.Text = "Delivery Ticket?";

            // lblRegDiagVCFActive
            this.lblRegDiagVCFActive.AutoSize = true;
            this.lblRegDiagVCFActive.Location = new System.Drawing.Point(205, 26);
            this.lblRegDiagVCFActive.Name = "lblRegDiagVCFActive";
            this.lblRegDiagVCFActive.Size = new System.Drawing.Size(66, 13);
            this.lblRegDiagVCFActive.TabIndex = 7;
            this.lblRegDiagVCFActive.Text = "VCF Active?";

            // lblRegDiagS1Closed
            this.lblRegDiagS1Closed.AutoSize = true;
            this.lblRegDiagS1Closed.Location = new System.Drawing.Point(210, 48);
            this.lblRegDiagS1Closed.Name = "lblRegDiagS1Closed";
            this.lblRegDiagS1Closed.Size = new System.Drawing.Size(61, 13);
            this.lblRegDiagS1Closed.TabIndex = 6;
            this.lblRegDiagS1Closed.Text = "S1 Closed?";

            // lblRegDiagDeliveryBeginning
            this.lblRegDiagDeliveryBeginning.AutoSize = true;
            this.lblRegDiagDeliveryBeginning.Location = new System.Drawing.Point(170, 70);
            this.lblRegDiagDeliveryBeginning.Name = "lblRegDiagDeliveryBeginning";
            this.lblRegDiagDeliveryBeginning.Size = new System.Drawing.Size(101, 13);
            this.lblRegDiagDeliveryBeginning.TabIndex = 5;
            this.lblRegDiagDeliveryBeginning.Text = "Delivery Beginning?";

            // lblRegDiagNewDeliveryQueue
            this.lblRegDiagNewDeliveryQueue.AutoSize = true;
            this.lblRegDiagNewDeliveryQueue.Location = new System.Drawing.Point(154, 92);
            this.lblRegDiagNewDeliveryQueue.Name = "lblRegDiagNewDeliveryQueue";
            this.lblRegDiagNewDeliveryQueue.Size = new System.Drawing.Size(117, 13);
            this.lblRegDiagNewDeliveryQueue.TabIndex = 4;
            this.lblRegDiagNewDeliveryQueue.Text = "New Delivery Queued?";

            // lblRegDiagConfigurationEvent
            this.lblRegDiagConfigurationEvent.AutoSize = true;
            this.lblRegDiagConfigurationEvent.Location = new System.Drawing.Point(228, 137);
            this.lblRegDiagConfigurationEvent.Name = "lblRegDiagConfigurationEvent";
            this.lblRegDiagConfigurationEvent.Size = new System.Drawing.Size(43, 13);
            this.lblRegDiagConfigurationEvent.TabIndex = 3;
            this.lblRegDiagConfigurationEvent.Text = "Config?";

            // lblRegDiagStopNetPreset
            this.lblRegDiagStopNetPreset.AutoSize = true;
            this.lblRegDiagStopNetPreset.Location = new System.Drawing.Point(24, 180);
            this.lblRegDiagStopNetPreset.Name = "lblRegDiagStopNetPreset";
            this.lblRegDiagStopNetPreset.Size = new System.Drawing.Size(90, 13);
            this.lblRegDiagStopNetPreset.TabIndex = 2;
            this.lblRegDiagStopNetPreset.Text = "Stop/Net Preset?";

            // lblRegDiagNetPresetActive
            this.lblRegDiagNetPresetActive.AutoSize = true;
            this.lblRegDiagNetPresetActive.Location = new System.Drawing.Point(18, 136);
            this.lblRegDiagNetPresetActive.Name = "lblRegDiagNetPresetActive";
            this.lblRegDiagNetPresetActive.Size = new System.Drawing.Size(96, 13);
            this.lblRegDiagNetPresetActive.TabIndex = 1;
            this.lblRegDiagNetPresetActive.Text = "Net Preset Active?";

            // gbxRegDiagDeliveryStatus
            this.gbxRegDiagDeliveryStatus.Controls.Add(this.txtRegDiagNoFlowStop);
            this.gbxRegDiagDeliveryStatus.Controls.Add(this.txtRegDiagStopPause);
            this.gbxRegDiagDeliveryStatus.Controls.Add(this.txtRegDiagTemperature);
            this.gbxRegDiagDeliveryStatus.Controls.Add(this.txtRegDiagWatchdog);
            this.gbxRegDiagDeliveryStatus.Controls.Add(this.txtRegDiagVCFSetup);
            this.gbxRegDiagDeliveryStatus.Controls.Add(this.txtRegDiagVCFDomain);
            this.gbxRegDiagDeliveryStatus.Controls.Add(this.txtRegDiagMeterCalibration);
            this.gbxRegDiagDeliveryStatus.Controls.Add(this.txtRegDiagPulserFailure);
            this.gbxRegDiagDeliveryStatus.Controls.Add(this.txtRegDiagPresetStop);
            this.gbxRegDiagDeliveryStatus.Controls.Add(this.txtRegDiagPrintEnd);
            this.gbxRegDiagDeliveryStatus.Controls.Add(this.txtRegDiagPowerFailure);
            this.gbxRegDiagDeliveryStatus.Controls.Add(this.txtRegDiagPresetError);
            this.gbxRegDiagDeliveryStatus.Controls.Add(this.txtRegDiagRS232LapPad);
            this.gbxRegDiagDeliveryStatus.Controls.Add(this.txtRegDiagPrinter);
            this.gbxRegDiagDeliveryStatus.Controls.Add(this.txtRegDiagDataAccess);
            this.gbxRegDiagDeliveryStatus.Controls.Add(this.txtRegDiagROMCheck);
            this.gbxRegDiagDeliveryStatus.Controls.Add(this.lblRegDiagPowerFailure);
            this.gbxRegDiagDeliveryStatus.Controls.Add(this.lblRegDiagPrinter);
            this.gbxRegDiagDeliveryStatus.Controls.Add(this.lblRegDiagDataAccess);
            this.gbxRegDiagDeliveryStatus.Controls.Add(this.lblRegDiagPulserFailure);
            this.gbxRegDiagDeliveryStatus.Controls.Add(this.lblRegDiagVCFDomain);
            this.gbxRegDiagDeliveryStatus.Controls.Add(this.lblRegDiagVCFSetup);
            this.gbxRegDiagDeliveryStatus.Controls.Add(this.lblRegDiagWatchdog);
            this.gbxRegDiagDeliveryStatus.Controls.Add(this.lblRegDiagTemperature);
            this.gbxRegDiagDeliveryStatus.Controls.Add(this.lblRegDiagROMCheck);
            this.gbxRegDiagDeliveryStatus.Controls.Add(this.lblRegDiagNoFlowStop);
            this.gbxRegDiagDeliveryStatus.Controls.Add(this.lblRegDiagStopPause);
            this.gbxRegDiagDeliveryStatus.Controls.Add(this.lblRegDiagPrintEnd);
            this.gbxRegDiagDeliveryStatus.Controls.Add(this.lblRegDiagPresetError);
            this.gbxRegDiagDeliveryStatus.Controls.Add(this.lblRegDiagRS232LapPad);
            this.gbxRegDiagDeliveryStatus.Controls.Add(this.lblRegDiagPresetStop);
            this.gbxRegDiagDeliveryStatus.Controls.Add(this.lblRegDiagMeterCalibration);
            this.gbxRegDiagDeliveryStatus.Location = new System.Drawing.Point(419, 0);
            this.gbxRegDiagDeliveryStatus.Name = "gbxRegDiagDeliveryStatus";
            this.gbxRegDiagDeliveryStatus.Size = new System.Drawing.Size(342, 225);
            this.gbxRegDiagDeliveryStatus.TabIndex = 4;
            this.gbxRegDiagDeliveryStatus.TabStop = false;
            this.gbxRegDiagDeliveryStatus.Text = "Delivery Status";

            // txtRegDiagNoFlowStop
            this.txtRegDiagNoFlowStop.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            this.txtRegDiagNoFlowStop.Location = new System.Drawing.Point(273, 21);
            this.txtRegDiagNoFlowStop.Name = "txtRegDiagNoFlowStop";
            this.txtRegDiagNoFlowStop.ReadOnly = true;
            this.txtRegDiagNoFlowStop.Size = new System.Drawing.Size(33, 20);
            this.txtRegDiagNoFlowStop.TabIndex = 1;
            this.txtRegDiagNoFlowStop.TabStop = false;

            // txtRegDiagStopPause
            this.txtRegDiagStopPause.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            this.txtRegDiagStopPause.Location = new System.Drawing.Point(273, 43);
            this.txtRegDiagStopPause.Name = "txtRegDiagStopPause";
            this.txtRegDiagStopPause.ReadOnly = true;
            this.txtRegDiagStopPause.Size = new System.Drawing.Size(33, 20);
            this.txtRegDiagStopPause.TabIndex = 3;
            this.txtRegDiagStopPause.TabStop = false;

            // txtRegDiagTemperature
            this.txtRegDiagTemperature.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            this.txtRegDiagTemperature.Location = new System.Drawing.Point(117, 43);
            this.txtRegDiagTemperature.Name = "txtRegDiagTemperature";
            this.txtRegDiagTemperature.ReadOnly = true;
            this.txtRegDiagTemperature.Size = new System.Drawing.Size(33, 20);
            this.txtRegDiagTemperature.TabIndex = 2;
            this.txtRegDiagTemperature.TabStop = false;

            // txtRegDiagWatchdog
            this.txtRegDiagWatchdog.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            this.txtRegDiagWatchdog.Location = new System.Drawing.Point(117, 65);
            this.txtRegDiagWatchdog.Name = "txtRegDiagWatchdog";
            this.txtRegDiagWatchdog.ReadOnly = true;
            this.txtRegDiagWatchdog.Size = new System.Drawing.Size(33, 20);
            this.txtRegDiagWatchdog.TabIndex = 4;
            this.txtRegDiagWatchdog.TabStop = false;

            // txtRegDiagVCFSetup
            this.txtRegDiagVCFSetup.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            this.txtRegDiagVCFSetup.Location = new System.Drawing.Point(117, 87);
            this.txtRegDiagVCFSetup.Name = "txtRegDiagVCFSetup";
            this.txtRegDiagVCFSetup.ReadOnly = true;
            this.txtRegDiagVCFSetup.Size = new System.Drawing.Size(33, 20);
            this.txtRegDiagVCFSetup.TabIndex = 6;
            this.txtRegDiagVCFSetup.TabStop = false;

            // txtRegDiagVCFDomain
            this.txtRegDiagVCFDomain.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            this.txtRegDiagVCFDomain.Location = new System.Drawing.Point(117, 109);
            this.txtRegDiagVCFDomain.Name = "txtRegDiagVCFDomain";
            this.txtRegDiagVCFDomain.ReadOnly = true;
            this.txtRegDiagVCFDomain.Size = new System.Drawing.Size(33, 20);
            this.txtRegDiagVCFDomain.TabIndex = 8;
            this.txtRegDiagVCFDomain.TabStop = false;

            // txtRegDiagMeterCalibration
            this.txtRegDiagMeterCalibration.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            this.txtRegDiagMeterCalibration.Location = new System.Drawing.Point(117, 131);
            this.txtRegDiagMeterCalibration.Name = "txtRegDiagMeterCalibration";
            this.txtRegDiagMeterCalibration.ReadOnly = true;
            this.txtRegDiagMeterCalibration.Size = new System.Drawing.Size(33, 20);
            this.txtRegDiagMeterCalibration.TabIndex = 10;
            this.txtRegDiagMeterCalibration.TabStop = false;

            // txtRegDiagPulserFailure
            this.txtRegDiagPulserFailure.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            this.txtRegDiagPulserFailure.Location = new System.Drawing.Point(117, 153);
            this.txtRegDiagPulserFailure.Name = "txtRegDiagPulserFailure";
            this.txtRegDiagPulserFailure.ReadOnly = true;
            this.txtRegDiagPulserFailure.Size = new System.Drawing.Size(33, 20);
            this.txtRegDiagPulserFailure.TabIndex = 12;
            this.txtRegDiagPulserFailure.TabStop = false;

            // txtRegDiagPresetStop
            this.txtRegDiagPresetStop.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            this.txtRegDiagPresetStop.Location = new System.Drawing.Point(117, 175);
            this.txtRegDiagPresetStop.Name = "txtRegDiagPresetStop";
            this.txtRegDiagPresetStop.ReadOnly = true;
            this.txtRegDiagPresetStop.Size = new System.Drawing.Size(33, 20);
            this.txtRegDiagPresetStop.TabIndex = 14;
            this.txtRegDiagPresetStop.TabStop = false;

            // txtRegDiagPrintEnd
            this.txtRegDiagPrintEnd.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            this.txtRegDiagPrintEnd.Location = new System.Drawing.Point(273, 65);
            this.txtRegDiagPrintEnd.Name = "txtRegDiagPrintEnd";
            this.txtRegDiagPrintEnd.ReadOnly = true;
            this.txtRegDiagPrintEnd.Size = new System.Drawing.Size(33, 20);
            this.txtRegDiagPrintEnd.TabIndex = 5;
            this.txtRegDiagPrintEnd.TabStop = false;

            // txtRegDiagPowerFailure
            this.txtRegDiagPowerFailure.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            this.txtRegDiagPowerFailure.Location = new System.Drawing.Point(273, 87);
            this.txtRegDiagPowerFailure.Name = "txtRegDiagPowerFailure";
            this.txtRegDiagPowerFailure.ReadOnly = true;
            this.txtRegDiagPowerFailure.Size = new System.Drawing.Size(33, 20);
            this.txtRegDiagPowerFailure.TabIndex = 7;
            this.txtRegDiagPowerFailure.TabStop = false;

            // txtRegDiagPresetError
            this.txtRegDiagPresetError.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            this.txtRegDiagPresetError.Location = new System.Drawing.Point(273, 109);
            this.txtRegDiagPresetError.Name = "txtRegDiagPresetError";
            this.txtRegDiagPresetError.ReadOnly = true;
            this.txtRegDiagPresetError.Size = new System.Drawing.Size(33, 20);
            this.txtRegDiagPresetError.TabIndex = 9;
            this.txtRegDiagPresetError.TabStop = false;

            // txtRegDiagRS232LapPad
            this.txtRegDiagRS232LapPad.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            this.txtRegDiagRS232LapPad.Location = new System.Drawing.Point(273, 131);
            this.txtRegDiagRS232LapPad.Name = "txtRegDiagRS232LapPad";
            this.txtRegDiagRS232LapPad.ReadOnly = true;
            this.txtRegDiagRS232LapPad.Size = new System.Drawing.Size(33, 20);
            this.txtRegDiagRS232LapPad.TabIndex = 11;
            this.txtRegDiagRS232LapPad.TabStop = false;

            // txtRegDiagPrinter
            this.txtRegDiagPrinter.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            this.txtRegDiagPrinter.Location = new System.Drawing.Point(273, 153);
            this.txtRegDiagPrinter.Name = "txtRegDiagPrinter";
            this.txtRegDiagPrinter.ReadOnly = true;
            this.txtRegDiagPrinter.Size = new System.Drawing.Size(33, 20);
            this.txtRegDiagPrinter.TabIndex = 13;
            this.txtRegDiagPrinter.TabStop = false;

            // txtRegDiagDataAccess
            this.txtRegDiagDataAccess.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            this.txtRegDiagDataAccess.Location = new System.Drawing.Point(273, 176);
            this.txtRegDiagDataAccess.Name = "txtRegDiagDataAccess";
            this.txtRegDiagDataAccess.ReadOnly = true;
            this.txtRegDiagDataAccess.Size = new System.Drawing.Size(33, 20);
            this.txtRegDiagDataAccess.TabIndex = 15;
            this.txtRegDiagDataAccess.TabStop = false;

            // txtRegDiagROMCheck
            this.txtRegDiagROMCheck.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            this.txtRegDiagROMCheck.Location = new System.Drawing.Point(117, 21);
            this.txtRegDiagROMCheck.Name = "txtRegDiagROMCheck";
            this.txtRegDiagROMCheck.ReadOnly = true;
            this.txtRegDiagROMCheck.Size = new System.Drawing.Size(33, 20);
            this.txtRegDiagROMCheck.TabIndex = 0;
            this.txtRegDiagROMCheck.TabStop = false;

            // lblRegDiagPowerFailure
            this.lblRegDiagPowerFailure.AutoSize = true;
            this.lblRegDiagPowerFailure.Location = new System.Drawing.Point(193, 90);
            this.lblRegDiagPowerFailure.Name = "lblRegDiagPowerFailure";
            this.lblRegDiagPowerFailure.Size = new System.Drawing.Size(77, 13);
            this.lblRegDiagPowerFailure.TabIndex = 16;
            this.lblRegDiagPowerFailure.Text = "Power Failure?";

            // lblRegDiagPrinter
            this.lblRegDiagPrinter.AutoSize = true;
            this.lblRegDiagPrinter.Location = new System.Drawing.Point(227, 156);
            this.lblRegDiagPrinter.Name = "lblRegDiagPrinter";
            this.lblRegDiagPrinter.Size = new System.Drawing.Size(43, 13);
            this.lblRegDiagPrinter.TabIndex = 15;
            this.lblRegDiagPrinter.Text = "Printer?";

            // lblRegDiagDataAccess
            this.lblRegDiagDataAccess.AutoSize = true;
            this.lblRegDiagDataAccess.Location = new System.Drawing.Point(196, 178);
            this.lblRegDiagDataAccess.Name = "lblRegDiagDataAccess";
            this.lblRegDiagDataAccess.Size = new System.Drawing.Size(74, 13);
            this.lblRegDiagDataAccess.TabIndex = 14;
            this.lblRegDiagDataAccess.Text = "Data Access?";

            // lblRegDiagPulserFailure
            this.lblRegDiagPulserFailure.AutoSize = true;
            this.lblRegDiagPulserFailure.Location = new System.Drawing.Point(38, 156);
            this.lblRegDiagPulserFailure.Name = "lblRegDiagPulserFailure";
            this.lblRegDiagPulserFailure.Size = new System.Drawing.Size(76, 13);
            this.lblRegDiagPulserFailure.TabIndex = 13;
            this.lblRegDiagPulserFailure.Text = "Pulser Failure?";

            // lblRegDiagVCFDomain
            this.lblRegDiagVCFDomain.AutoSize = true;
            this.lblRegDiagVCFDomain.Location = new System.Drawing.Point(42, 112);
            this.lblRegDiagVCFDomain.Name = "lblRegDiagVCFDomain";
            this.lblRegDiagVCFDomain.Size = new System.Drawing.Size(72, 13);
            this.lblRegDiagVCFDomain.TabIndex = 12;
            this.lblRegDiagVCFDomain.Text = "VCF Domain?";

            // lblRegDiagVCFSetup
            this.lblRegDiagVCFSetup.AutoSize = true;
            this.lblRegDiagVCFSetup.Location = new System.Drawing.Point(50, 90);
            this.lblRegDiagVCFSetup.Name = "lblRegDiagVCFSetup";
            this.lblRegDiagVCFSetup.Size = new System.Drawing.Size(64, 13);
            this.lblRegDiagVCFSetup.TabIndex = 11;
            this.lblRegDiagVCFSetup.Text = "VCF Setup?";

            // lblRegDiagWatchdog
            this.lblRegDiagWatchdog.AutoSize = true;
            this.lblRegDiagWatchdog.Location = new System.Drawing.Point(51, 68);
            this.lblRegDiagWatchdog.Name = "lblRegDiagWatchdog";
            this.lblRegDiagWatchdog.Size = new System.Drawing.Size(63, 13);
            this.lblRegDiagWatchdog.TabIndex = 10;
            this.lblRegDiagWatchdog.Text = "Watchdog?";

            // lblRegDiagTemperature
            this.lblRegDiagTemperature.AutoSize = true;
            this.lblRegDiagTemperature.Location = new System.Drawing.Point(41, 46);
            this.lblRegDiagTemperature.Name = "lblRegDiagTemperature";
            this.lblRegDiagTemperature.Size = new System.Drawing.Size(73, 13);
            this.lblRegDiagTemperature.TabIndex = 9;
            this.lblRegDiagTemperature.Text = "Temperature?";

            // lblRegDiagROMCheck
            this.lblRegDiagROMCheck.AutoSize = true;
            this.lblRegDiagROMCheck.Location = new System.Drawing.Point(42, 24);
            this.lblRegDiagROMCheck.Name = "lblRegDiagROMCheck";
            this.lblRegDiagROMCheck.Size = new System.Drawing.Size(72, 13);
            this.lblRegDiagROMCheck.TabIndex = 8;
            this.lblRegDiagROMCheck.Text = "ROM Check?";

            // lblRegDiagNoFlowStop
            this.lblRegDiagNoFlowStop.AutoSize = true;
            this.lblRegDiagNoFlowStop.Location = new System.Drawing.Point(193, 24);
            this.lblRegDiagNoFlowStop.Name = "lblRegDiagNoFlowStop";
            this.lblRegDiagNoFlowStop.Size = new System.Drawing.Size(77, 13);
            this.lblRegDiagNoFlowStop.TabIndex = 7;
            this.lblRegDiagNoFlowStop.Text = "No-Flow Stop?";

            // lblRegDiagStopPause
            this.lblRegDiagStopPause.AutoSize = true;
            this.lblRegDiagStopPause.Location = new System.Drawing.Point(157, 46);
            this.lblRegDiagStopPause.Name = "lblRegDiagStopPause";
            this.lblRegDiagStopPause.Size = new System.Drawing.Size(113, 13);
            this.lblRegDiagStopPause.TabIndex = 6;
            this.lblRegDiagStopPause.Text = "Stop/Pause Request?";

            // lblRegDiagPrintEnd
            this.lblRegDiagPrintEnd.AutoSize = true;
            this.lblRegDiagPrintEnd.Location = new System.Drawing.Point(169, 68);
            this.lblRegDiagPrintEnd.Name = "lblRegDiagPrintEnd";
            this.lblRegDiagPrintEnd.Size = new System.Drawing.Size(101, 13);
            this.lblRegDiagPrintEnd.TabIndex = 5;
            this.lblRegDiagPrintEnd.Text = "Print/End Request?";

            // lblRegDiagPresetError
            this.lblRegDiagPresetError.AutoSize = true;
            this.lblRegDiagPresetError.Location = new System.Drawing.Point(202, 112);
            this.lblRegDiagPresetError.Name = "lblRegDiagPresetError";
            this.lblRegDiagPresetError.Size = new System.Drawing.Size(68, 13);
            this.lblRegDiagPresetError.TabIndex = 4;
            this.lblRegDiagPresetError.Text = "Preset Error?";

            // lblRegDiagRS232LapPad
            this.lblRegDiagRS232LapPad.AutoSize = true;
            this.lblRegDiagRS232LapPad.Location = new System.Drawing.Point(181, 134);
            this.lblRegDiagRS232LapPad.Name = "lblRegDiagRS232LapPad";
            this.lblRegDiagRS232LapPad.Size = new System.Drawing.Size(89, 13);
            this.lblRegDiagRS232LapPad.TabIndex = 3;
            this.lblRegDiagRS232LapPad.Text = "RS-232 LapPad?";

            // lblRegDiagPresetStop
            this.lblRegDiagPresetStop.AutoSize = true;
            this.lblRegDiagPresetStop.Location = new System.Drawing.Point(46, 178);
            this.lblRegDiagPresetStop.Name = "lblRegDiagPresetStop";
            this.lblRegDiagPresetStop.Size = new System.Drawing.Size(68, 13);
            this.lblRegDiagPresetStop.TabIndex = 2;
            this.lblRegDiagPresetStop.Text = "Preset Stop?";

            // lblRegDiagMeterCalibration
            this.lblRegDiagMeterCalibration.AutoSize = true;
            this.lblRegDiagMeterCalibration.Location = new System.Drawing.Point(22, 134);
            this.lblRegDiagMeterCalibration.Name = "lblRegDiagMeterCalibration";
            this.lblRegDiagMeterCalibration.Size = new System.Drawing.Size(92, 13);
            this.lblRegDiagMeterCalibration.TabIndex = 1;
            this.lblRegDiagMeterCalibration.Text = "Meter Calibration?";

            // gbxRegDiagPrinterStatus
            this.gbxRegDiagPrinterStatus.Controls.Add(this.txtRegDiagDeliveryTicket);
            this.gbxRegDiagPrinterStatus.Controls.Add(this.txtRegDiagShiftTicket);
            this.gbxRegDiagPrinterStatus.Controls.Add(this.txtRegDiagDiagnosticTicket);
            this.gbxRegDiagPrinterStatus.Controls.Add(this.txtRegDiagPassThroughTicket);
            this.gbxRegDiagPrinterStatus.Controls.Add(this.txtRegDiagPrinterError);
            this.gbxRegDiagPrinterStatus.Controls.Add(this.txtRegDiagPrinterBusy);
            this.gbxRegDiagPrinterStatus.Controls.Add(this.lblRegDiagShiftTicket);
            this.gbxRegDiagPrinterStatus.Controls.Add(this.lblRegDiagDiagnosticTicket);
            this.gbxRegDiagPrinterStatus.Controls.Add(this.lblRegDiagPrinterBusy);
            this.gbxRegDiagPrinterStatus.Controls.Add(this.lblRegDiagPrinterError);
            this.gbxRegDiagPrinterStatus.Controls.Add(this.lblRegDiagPassThroughTicket);
            this.gbxRegDiagPrinterStatus.Controls.Add(this.lblRegDiagDeliveryTicket);
            this.gbxRegDiagPrinterStatus.Location = new System.Drawing.Point(0, 232);
            this.gbxRegDiagPrinterStatus.Name = "gbxRegDiagPrinterStatus";
            this.gbxRegDiagPrinterStatus.Size = new System.Drawing.Size(413, 116);
            this.gbxRegDiagPrinterStatus.TabIndex = 2;
            this.gbxRegDiagPrinterStatus.TabStop = false;
            this.gbxRegDiagPrinterStatus.Text = "Printer Status";

            // txtRegDiagDeliveryTicket
            this.txtRegDiagDeliveryTicket.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            this.txtRegDiagDeliveryTicket.Location = new System.Drawing.Point(93, 22);
            this.txtRegDiagDeliveryTicket.Name = "txtRegDiagDeliveryTicket";
            this.txtRegDiagDeliveryTicket.ReadOnly = true;
            this.txtRegDiagDeliveryTicket.Size = new System.Drawing.Size(72, 20);
            this.txtRegDiagDeliveryTicket.TabIndex = 0;
            this.txtRegDiagDeliveryTicket.TabStop = false;

            // txtRegDiagShiftTicket
            this.txtRegDiagShiftTicket.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            this.txtRegDiagShiftTicket.Location = new System.Drawing.Point(93, 52);
            this.txtRegDiagShiftTicket.Name = "txtRegDiagShiftTicket";
            this.txtRegDiagShiftTicket.ReadOnly = true;
            this.txtRegDiagShiftTicket.Size = new System.Drawing.Size(72, 20);
            this.txtRegDiagShiftTicket.TabIndex = 2;
            this.txtRegDiagShiftTicket.TabStop = false;

            // txtRegDiagDiagnosticTicket
            this.txtRegDiagDiagnosticTicket.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            this.txtRegDiagDiagnosticTicket.Location = new System.Drawing.Point(93, 82);
            this.txtRegDiagDiagnosticTicket.Name = "txtRegDiagDiagnosticTicket";
            this.txtRegDiagDiagnosticTicket.ReadOnly = true;
            this.txtRegDiagDiagnosticTicket.Size = new System.Drawing.Size(72, 20);
            this.txtRegDiagDiagnosticTicket.TabIndex = 4;
            this.txtRegDiagDiagnosticTicket.TabStop = false;

            // txtRegDiagPassThroughTicket
            this.txtRegDiagPassThroughTicket.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            this.txtRegDiagPassThroughTicket.Location = new System.Drawing.Point(320, 22);
            this.txtRegDiagPassThroughTicket.Name = "txtRegDiagPassThroughTicket";
            this.txtRegDiagPassThroughTicket.ReadOnly = true;
            this.txtRegDiagPassThroughTicket.Size = new System.Drawing.Size(72, 20);
            this.txtRegDiagPassThroughTicket.TabIndex = 1;
            this.txtRegDiagPassThroughTicket.TabStop = false;

            // txtRegDiagPrinterError
            this.txtRegDiagPrinterError.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            this.txtRegDiagPrinterError.Location = new System.Drawing.Point(320, 52);
            this.txtRegDiagPrinterError.Name = "txtRegDiagPrinterError";
            this.txtRegDiagPrinterError.ReadOnly = true;
            this.txtRegDiagPrinterError.Size = new System.Drawing.Size(72, 20);
            this.txtRegDiagPrinterError.TabIndex = 3;
            this.txtRegDiagPrinterError.TabStop = false;

            // txtRegDiagPrinterBusy
            this.txtRegDiagPrinterBusy.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            this.txtRegDiagPrinterBusy.Location = new System.Drawing.Point(320, 82);
            this.txtRegDiagPrinterBusy.Name = "txtRegDiagPrinterBusy";
            this.txtRegDiagPrinterBusy.ReadOnly = true;
            this.txtRegDiagPrinterBusy.Size = new System.Drawing.Size(72, 20);
            this.txtRegDiagPrinterBusy.TabIndex = 5;
            this.txtRegDiagPrinterBusy.TabStop = false;

            // lblRegDiagShiftTicket
            this.lblRegDiagShiftTicket.AutoSize = true;
            this.lblRegDiagShiftTicket.Location = new System.Drawing.Point(23, 55);
            this.lblRegDiagShiftTicket.Name = "lblRegDiagShiftTicket";
            this.lblRegDiagShiftTicket.Size = new System.Drawing.Size(67, 13);
            this.lblRegDiagShiftTicket.TabIndex = 6;
            this.lblRegDiagShiftTicket.Text = "Shift Ticket?";

            // lblRegDiagDiagnosticTicket
            this.lblRegDiagDiagnosticTicket.AutoSize = true;
            this.lblRegDiagDiagnosticTicket.Location = new System.Drawing.Point(-3, 85);
            this.lblRegDiagDiagnosticTicket.Name = "lblRegDiagDiagnosticTicket";
            this.lblRegDiagDiagnosticTicket.Size = new System.Drawing.Size(96, 13);
            this.lblRegDiagDiagnosticTicket.TabIndex = 5;
            this.lblRegDiagDiagnosticTicket.Text = "Diagnostic Ticket?";

            // lblRegDiagPrinterBusy
            this.lblRegDiagPrinterBusy.AutoSize = true;
            this.lblRegDiagPrinterBusy.Location = new System.Drawing.Point(245, 85);
            this.lblRegDiagPrinterBusy.Name = "lblRegDiagPrinterBusy";
            this.lblRegDiagPrinterBusy.Size = new System.Drawing.Size(69, 13);
            this.lblRegDiagPrinterBusy.TabIndex = 4;
            this.lblRegDiagPrinterBusy.Text = "Printer Busy?";

            // lblRegDiagPrinterError
            this.lblRegDiagPrinterError.AutoSize = true;
            this.lblRegDiagPrinterError.Location = new System.Drawing.Point(246, 55);
            this.lblRegDiagPrinterError.Name = "lblRegDiagPrinterError";
            this.lblRegDiagPrinterError.Size = new System.Drawing.Size(68, 13);
            this.lblRegDiagPrinterError.TabIndex = 3;
            this.lblRegDiagPrinterError.Text = "Printer Error?";

            // lblRegDiagPassThroughTicket
            this.lblRegDiagPassThroughTicket.AutoSize = true;
            this.lblRegDiagPassThroughTicket.Location = new System.Drawing.Point(202, 25);
            this.lblRegDiagPassThroughTicket.Name = "lblRegDiagPassThroughTicket";
            this.lblRegDiagPassThroughTicket.Size = new System.Drawing.Size(112, 13);
            this.lblRegDiagPassThroughTicket.TabIndex = 2;
            this.lblRegDiagPassThroughTicket.Text = "Pass-Through Ticket?";

            // lblRegDiagDeliveryTicket
            this.lblRegDiagDeliveryTicket.AutoSize = true;
            this.lblRegDiagDeliveryTicket.Location = new System.Drawing.Point(6, 25);
            this.lblRegDiagDeliveryTicket.Name = "lblRegDiagDeliveryTicket";
            this.lblRegDiagDeliveryTicket.Size = new System.Drawing.Size(84, 13);
            this.lblRegDiagDeliveryTicket.TabIndex = 1;
            this.lblRegDiagDeliveryTicket.Text = "Delivery Ticket?";

            // gbxRegDiagMachineStatus
            this.gbxRegDiagMachineStatus.Controls.Add(this.txtRegDiagSwitch);
            this.gbxRegDiagMachineStatus.Controls.Add(this.txtRegDiagLCRState);
            this.gbxRegDiagMachineStatus.Controls.Add(this.txtRegDiagPrinting);
            this.gbxRegDiagMachineStatus.Controls.Add(this.txtRegDiagOtherError);
            this.gbxRegDiagMachineStatus.Controls.Add(this.lblRegDiagOtherError);
            this.gbxRegDiagMachineStatus.Controls.Add(this.lblRegDiagPrinting);
            this.gbxRegDiagMachineStatus.Controls.Add(this.lblRegDiagLCRState);
            this.gbxRegDiagMachineStatus.Controls.Add(this.lblRegDiagSwitch);
            this.gbxRegDiagMachineStatus.Location = new System.Drawing.Point(0, 141);
            this.gbxRegDiagMachineStatus.Name = "gbxRegDiagMachineStatus";
            this.gbxRegDiagMachineStatus.Size = new System.Drawing.Size(413, 84);
            this.gbxRegDiagMachineStatus.TabIndex = 1;
            this.gbxRegDiagMachineStatus.TabStop = false;
            this.gbxRegDiagMachineStatus.Text = "Machine Status";

            // txtRegDiagSwitch
            this.txtRegDiagSwitch.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            this.txtRegDiagSwitch.Location = new System.Drawing.Point(93, 21);
            this.txtRegDiagSwitch.Name = "txtRegDiagSwitch";
            this.txtRegDiagSwitch.ReadOnly = true;
            this.txtRegDiagSwitch.Size = new System.Drawing.Size(72, 20);
            this.txtRegDiagSwitch.TabIndex = 0;
            this.txtRegDiagSwitch.TabStop = false;

            // txtRegDiagLCRState
            this.txtRegDiagLCRState.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            this.txtRegDiagLCRState.Location = new System.Drawing.Point(93, 54);
            this.txtRegDiagLCRState.Name = "txtRegDiagLCRState";
            this.txtRegDiagLCRState.ReadOnly = true;
            this.txtRegDiagLCRState.Size = new System.Drawing.Size(114, 20);
            this.txtRegDiagLCRState.TabIndex = 2;
            this.txtRegDiagLCRState.TabStop = false;

            // txtRegDiagPrinting
            this.txtRegDiagPrinting.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            this.txtRegDiagPrinting.Location = new System.Drawing.Point(320, 19);
            this.txtRegDiagPrinting.Name = "txtRegDiagPrinting";
            this.txtRegDiagPrinting.ReadOnly = true;
            this.txtRegDiagPrinting.Size = new System.Drawing.Size(72, 20);
            this.txtRegDiagPrinting.TabIndex = 1;
            this.txtRegDiagPrinting.TabStop = false;

            // txtRegDiagOtherError
            this.txtRegDiagOtherError.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            this.txtRegDiagOtherError.Location = new System.Drawing.Point(320, 54);
            this.txtRegDiagOtherError.Name = "txtRegDiagOtherError";
            this.txtRegDiagOtherError.ReadOnly = true;
            this.txtRegDiagOtherError.Size = new System.Drawing.Size(72, 20);
            this.txtRegDiagOtherError.TabIndex = 3;
            this.txtRegDiagOtherError.TabStop = false;

            // lblRegDiagOtherError
            this.lblRegDiagOtherError.AutoSize = true;
            this.lblRegDiagOtherError.Location = new System.Drawing.Point(245, 57);
            this.lblRegDiagOtherError.Name = "lblRegDiagOtherError";
            this.lblRegDiagOtherError.Size = new System.Drawing.Size(69, 13);
            this.lblRegDiagOtherError.TabIndex = 4;
            this.lblRegDiagOtherError.Text = "Other Errors?";

            // lblRegDiagPrinting
            this.lblRegDiagPrinting.AutoSize = true;
            this.lblRegDiagPrinting.Location = new System.Drawing.Point(266, 24);
            this.lblRegDiagPrinting.Name = "lblRegDiagPrinting";
            this.lblRegDiagPrinting.Size = new System.Drawing.Size(48, 13);
            this.lblRegDiagPrinting.TabIndex = 3;
            this.lblRegDiagPrinting.Text = "Printing?";

            // lblRegDiagLCRState
            this.lblRegDiagLCRState.AutoSize = true;
            this.lblRegDiagLCRState.Location = new System.Drawing.Point(31, 57);
            this.lblRegDiagLCRState.Name = "lblRegDiagLCRState";
            this.lblRegDiagLCRState.Size = new System.Drawing.Size(59, 13);
            this.lblRegDiagLCRState.TabIndex = 2;
            this.lblRegDiagLCRState.Text = "LCR State:";

            // lblRegDiagSwitch
            this.lblRegDiagSwitch.AutoSize = true;
            this.lblRegDiagSwitch.Location = new System.Drawing.Point(48, 24);
            this.lblRegDiagSwitch.Name = "lblRegDiagSwitch";
            this.lblRegDiagSwitch.Size = new System.Drawing.Size(42, 13);
            this.lblRegDiagSwitch.TabIndex = 1;
            this.lblRegDiagSwitch.Text = "Switch:";

            // gbxRegDiagDiagnostics
            this.gbxRegDiagDiagnostics.Controls.Add(this.txtRegDiagBootLoader);
            this.gbxRegDiagDiagnostics.Controls.Add(this.lblRegDiagBootLoader);
            this.gbxRegDiagDiagnostics.Controls.Add(this.txtRegDiagSupplyVoltage);
            this.gbxRegDiagDiagnostics.Controls.Add(this.txtRegDiagFlowRate);
            this.gbxRegDiagDiagnostics.Controls.Add(this.txtRegDiagSoftware);
            this.gbxRegDiagDiagnostics.Controls.Add(this.txtRegDiagLanguage);
            this.gbxRegDiagDiagnostics.Controls.Add(this.txtRegDiagTicket);
            this.gbxRegDiagDiagnostics.Controls.Add(this.lblRegDiagLanguage);
            this.gbxRegDiagDiagnostics.Controls.Add(this.lblRegDiagSoftware);
            this.gbxRegDiagDiagnostics.Controls.Add(this.lblRegDiagSupplyVoltage);
            this.gbxRegDiagDiagnostics.Controls.Add(this.lblRegDiagFlowRate);
            this.gbxRegDiagDiagnostics.Controls.Add(this.lblRegDiagTicket);
            this.gbxRegDiagDiagnostics.Controls.Add(this.lblRegDiagPulserFaults);
            this.gbxRegDiagDiagnostics.Controls.Add(this.txtRegDiagPulserFaults);
            this.gbxRegDiagDiagnostics.Location = new System.Drawing.Point(0, 0);
            this.gbxRegDiagDiagnostics.Name = "gbxRegDiagDiagnostics";
            this.gbxRegDiagDiagnostics.Size = new System.Drawing.Size(413, 135);
            this.gbxRegDiagDiagnostics.TabIndex = 0;
            this.gbxRegDiagDiagnostics.TabStop = false;
            this.gbxRegDiagDiagnostics.Text = "Diagnostics";

            // txtRegDiagBootLoader
            this.txtRegDiagBootLoader.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            this.txtRegDiagBootLoader.Location = new System.Drawing.Point(320, 109);
            this.txtRegDiagBootLoader.Name = "txtRegDiagBootLoader";
            this.txtRegDiagBootLoader.ReadOnly = true;
            this.txtRegDiagBootLoader.Size = new System.Drawing.Size(66, 20);
            this.txtRegDiagBootLoader.TabIndex = 6;
            this.txtRegDiagBootLoader.TabStop = false;

            // lblRegDiagBootLoader
            this.lblRegDiagBootLoader.AutoSize = true;
            this.lblRegDiagBootLoader.Location = new System.Drawing.Point(209, 112);
            this.lblRegDiagBootLoader.Name = "lblRegDiagBootLoader";
            this.lblRegDiagBootLoader.Size = new System.Drawing.Size(105, 13);
            this.lblRegDiagBootLoader.TabIndex = 14;
            this.lblRegDiagBootLoader.Text = "Bootloader Revision:";

            // txtRegDiagSupplyVoltage
            this.txtRegDiagSupplyVoltage.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            this.txtRegDiagSupplyVoltage.Location = new System.Drawing.Point(93, 50);
            this.txtRegDiagSupplyVoltage.Name = "txtRegDiagSupplyVoltage";
            this.txtRegDiagSupplyVoltage.ReadOnly = true;
            this.txtRegDiagSupplyVoltage.Size = new System.Drawing.Size(72, 20);
            this.txtRegDiagSupplyVoltage.TabIndex = 2;
            this.txtRegDiagSupplyVoltage.TabStop = false;

            // txtRegDiagFlowRate
            this.txtRegDiagFlowRate.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            this.txtRegDiagFlowRate.Location = new System.Drawing.Point(93, 79);
            this.txtRegDiagFlowRate.Name = "txtRegDiagFlowRate";
            this.txtRegDiagFlowRate.ReadOnly = true;
            this.txtRegDiagFlowRate.Size = new System.Drawing.Size(72, 20);
            this.txtRegDiagFlowRate.TabIndex = 4;
            this.txtRegDiagFlowRate.TabStop = false;

            // txtRegDiagSoftware
            this.txtRegDiagSoftware.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            this.txtRegDiagSoftware.Location = new System.Drawing.Point(320, 20);
            this.txtRegDiagSoftware.Name = "txtRegDiagSoftware";
            this.txtRegDiagSoftware.ReadOnly = true;
            this.txtRegDiagSoftware.Size = new System.Drawing.Size(66, 20);
            this.txtRegDiagSoftware.TabIndex = 1;
            this.txtRegDiagSoftware.TabStop = false;

            // txtRegDiagLanguage
            this.txtRegDiagLanguage.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            this.txtRegDiagLanguage.Location = new System.Drawing.Point(320, 50);
            this.txtRegDiagLanguage.Name = "txtRegDiagLanguage";
            this.txtRegDiagLanguage.ReadOnly = true;
            this.txtRegDiagLanguage.Size = new System.Drawing.Size(66, 20);
            this.txtRegDiagLanguage.TabIndex = 3;
            this.txtRegDiagLanguage.TabStop = false;

            // txtRegDiagTicket
            this.txtRegDiagTicket.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            this.txtRegDiagTicket.Location = new System.Drawing.Point(320, 79);
            this.txtRegDiagTicket.Name = "txtRegDiagTicket";
            this.txtRegDiagTicket.ReadOnly = true;
            this.txtRegDiagTicket.Size = new System.Drawing.Size(66, 20);
            this.txtRegDiagTicket.TabIndex = 5;
            this.txtRegDiagTicket.TabStop = false;

            // lblRegDiagLanguage
            this.lblRegDiagLanguage.AutoSize = true;
            this.lblRegDiagLanguage.Location = new System.Drawing.Point(212, 53);
            this.lblRegDiagLanguage.Name = "lblRegDiagLanguage";
            this.lblRegDiagLanguage.Size = new System.Drawing.Size(102, 13);
            this.lblRegDiagLanguage.TabIndex = 7;
            this.lblRegDiagLanguage.Text = "Language Revision:";

            // lblRegDiagSoftware
            this.lblRegDiagSoftware.AutoSize = true;
            this.lblRegDiagSoftware.Location = new System.Drawing.Point(219, 24);
            this.lblRegDiagSoftware.Name = "lblRegDiagSoftware";
            this.lblRegDiagSoftware.Size = new System.Drawing.Size(96, 13);
            this.lblRegDiagSoftware.TabIndex = 6;
            this.lblRegDiagSoftware.Text = "Software Revision:";

            // lblRegDiagSupplyVoltage
            this.lblRegDiagSupplyVoltage.AutoSize = true;
            this.lblRegDiagSupplyVoltage.Location = new System.Drawing.Point(9, 53);
            this.lblRegDiagSupplyVoltage.Name = "lblRegDiagSupplyVoltage";
            this.lblRegDiagSupplyVoltage.Size = new System.Drawing.Size(81, 13);
            this.lblRegDiagSupplyVoltage.TabIndex = 5;
            this.lblRegDiagSupplyVoltage.Text = "Supply Voltage:";

            // lblRegDiagFlowRate
            this.lblRegDiagFlowRate.AutoSize = true;
            this.lblRegDiagFlowRate.Location = new System.Drawing.Point(32, 82);
            this.lblRegDiagFlowRate.Name = "lblRegDiagFlowRate";
            this.lblRegDiagFlowRate.Size = new System.Drawing.Size(58, 13);
            this.lblRegDiagFlowRate.TabIndex = 4;
            this.lblRegDiagFlowRate.Text = "Flow Rate:";

            // lblRegDiagTicket
            this.lblRegDiagTicket.AutoSize = true;
            this.lblRegDiagTicket.Location = new System.Drawing.Point(230, 82);
            this.lblRegDiagTicket.Name = "lblRegDiagTicket";
            this.lblRegDiagTicket.Size = new System.Drawing.Size(84, 13);
            this.lblRegDiagTicket.TabIndex = 3;
            this.lblRegDiagTicket.Text = "Ticket Revision:";

            // lblRegDiagPulserFaults
            this.lblRegDiagPulserFaults.AutoSize = true;
            this.lblRegDiagPulserFaults.Location = new System.Drawing.Point(6, 24);
            this.lblRegDiagPulserFaults.Name = "lblRegDiagPulserFaults";
            this.lblRegDiagPulserFaults.Size = new System.Drawing.Size(84, 13);
            this.lblRegDiagPulserFaults.TabIndex = 0;
            this.lblRegDiagPulserFaults.Text = "Pulser Reversal:";

            // txtRegDiagPulserFaults
            this.txtRegDiagPulserFaults.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            this.txtRegDiagPulserFaults.Location = new System.Drawing.Point(93, 21);
            this.txtRegDiagPulserFaults.Name = "txtRegDiagPulserFaults";
            this.txtRegDiagPulserFaults.ReadOnly = true;
            this.txtRegDiagPulserFaults.Size = new System.Drawing.Size(72, 20);
            this.txtRegDiagPulserFaults.TabIndex = 0;
            this.txtRegDiagPulserFaults.TabStop = false;

            // gbxRegDiagCalibStatus
            this.gbxRegDiagCalibStatus.Controls.Add(this.txtRegSSConfigurationEvent);
            this.gbxRegDiagCalibStatus.Controls.Add(this.txtRegSSLastCalibration);
            this.gbxRegDiagCalibStatus.Controls.Add(this.txtRegSSCalibrationNumber);
            this.gbxRegDiagCalibStatus.Controls.Add(this.txtRegSSCalibrationEvent);
            this.gbxRegDiagCalibStatus.Controls.Add(this.lblRegSSLastCalibration);
            this.gbxRegDiagCalibStatus.Controls.Add(this.lblRegSSCalibrationNumber);
            this.gbxRegDiagCalibStatus.Controls.Add(this.lblRegSSCalibrationEvent);
            this.gbxRegDiagCalibStatus.Controls.Add(this.lblRegSSConfigurationEvent);
            this.gbxRegDiagCalibStatus.Location = new System.Drawing.Point(0, 354);
            this.gbxRegDiagCalibStatus.Name = "gbxRegDiagCalibStatus";
            this.gbxRegDiagCalibStatus.Size = new System.Drawing.Size(413, 81);
            this.gbxRegDiagCalibStatus.TabIndex = 3;
            this.gbxRegDiagCalibStatus.TabStop = false;
            this.gbxRegDiagCalibStatus.Text = "Calibration Status";

            // txtRegSSConfigurationEvent
            this.txtRegSSConfigurationEvent.AccessibleName = "Configuration Event #";
            this.txtRegSSConfigurationEvent.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            this.txtRegSSConfigurationEvent.Location = new System.Drawing.Point(320, 50);
            this.txtRegSSConfigurationEvent.MaxLength = 6;
            this.txtRegSSConfigurationEvent.Name = "txtRegSSConfigurationEvent";
            this.txtRegSSConfigurationEvent.ReadOnly = true;
            this.txtRegSSConfigurationEvent.Size = new System.Drawing.Size(63, 20);
            this.txtRegSSConfigurationEvent.TabIndex = 3;
            this.txtRegSSConfigurationEvent.TabStop = false;

            // txtRegSSLastCalibration
            this.txtRegSSLastCalibration.AccessibleName = "Last Calibration Date";
            this.txtRegSSLastCalibration.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            this.txtRegSSLastCalibration.Location = new System.Drawing.Point(93, 21);
            this.txtRegSSLastCalibration.MaxLength = 6;
            this.txtRegSSLastCalibration.Name = "txtRegSSLastCalibration";
            this.txtRegSSLastCalibration.ReadOnly = true;
            this.txtRegSSLastCalibration.Size = new System.Drawing.Size(116, 20);
            this.txtRegSSLastCalibration.TabIndex = 0;
            this.txtRegSSLastCalibration.TabStop = false;

            // txtRegSSCalibrationNumber
            this.txtRegSSCalibrationNumber.AccessibleName = "Calibration #";
            this.txtRegSSCalibrationNumber.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            this.txtRegSSCalibrationNumber.Location = new System.Drawing.Point(93, 54);
            this.txtRegSSCalibrationNumber.MaxLength = 6;
            this.txtRegSSCalibrationNumber.Name = "txtRegSSCalibrationNumber";
            this.txtRegSSCalibrationNumber.ReadOnly = true;
            this.txtRegSSCalibrationNumber.Size = new System.Drawing.Size(63, 20);
            this.txtRegSSCalibrationNumber.TabIndex = 2;
            this.txtRegSSCalibrationNumber.TabStop = false;

            // txtRegSSCalibrationEvent
            this.txtRegSSCalibrationEvent.AccessibleName = "Calibration Event #";
            this.txtRegSSCalibrationEvent.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            this.txtRegSSCalibrationEvent.Location = new System.Drawing.Point(320, 21);
            this.txtRegSSCalibrationEvent.MaxLength = 6;
            this.txtRegSSCalibrationEvent.Name = "txtRegSSCalibrationEvent";
            this.txtRegSSCalibrationEvent.ReadOnly = true;
            this.txtRegSSCalibrationEvent.Size = new System.Drawing.Size(63, 20);
            this.txtRegSSCalibrationEvent.TabIndex = 1;
            this.txtRegSSCalibrationEvent.TabStop = false;

            // lblRegSSLastCalibration
            this.lblRegSSLastCalibration.AutoSize = true;
            this.lblRegSSLastCalibration.Location = new System.Drawing.Point(6, 24);
            this.lblRegSSLastCalibration.Name = "lblRegSSLastCalibration";
            this.lblRegSSLastCalibration.Size = new System.Drawing.Size(82, 13);
            this.lblRegSSLastCalibration.TabIndex = 106;
            this.lblRegSSLastCalibration.Text = "Last Calib Date:";

            // lblRegSSCalibrationNumber
            this.lblRegSSCalibrationNumber.AutoSize = true;
            this.lblRegSSCalibrationNumber.Location = new System.Drawing.Point(44, 57);
            this.lblRegSSCalibrationNumber.Name = "lblRegSSCalibrationNumber";
            this.lblRegSSCalibrationNumber.Size = new System.Drawing.Size(43, 13);
            this.lblRegSSCalibrationNumber.TabIndex = 105;
            this.lblRegSSCalibrationNumber.Text = "Calib #:";

            // lblRegSSCalibrationEvent
            this.lblRegSSCalibrationEvent.AutoSize = true;
            this.lblRegSSCalibrationEvent.Location = new System.Drawing.Point(240, 24);
            this.lblRegSSCalibrationEvent.Name = "lblRegSSCalibrationEvent";
            this.lblRegSSCalibrationEvent.Size = new System.Drawing.Size(74, 13);
            this.lblRegSSCalibrationEvent.TabIndex = 104;
            this.lblRegSSCalibrationEvent.Text = "Calib Event #:";

            // lblRegSSConfigurationEvent
            this.lblRegSSConfigurationEvent.AutoSize = true;
            this.lblRegSSConfigurationEvent.Location = new System.Drawing.Point(233, 57);
            this.lblRegSSConfigurationEvent.Name = "lblRegSSConfigurationEvent";
            this.lblRegSSConfigurationEvent.Size = new System.Drawing.Size(81, 13);
            this.lblRegSSConfigurationEvent.TabIndex = 103;
            this.lblRegSSConfigurationEvent.Text = "Config Event #:";

            // uclDiagnostics
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.Controls.Add(this.gbxRegDiagCalibStatus);
            this.Controls.Add(this.gbxRegDiagDeliveryCode);
            this.Controls.Add(this.gbxRegDiagDeliveryStatus);
            this.Controls.Add(this.gbxRegDiagPrinterStatus);
            this.Controls.Add(this.gbxRegDiagMachineStatus);
            this.Controls.Add(this.gbxRegDiagDiagnostics);
            this.Name = "uclDiagnostics";
            this.Size = new System.Drawing.Size(771, 435);
            this.gbxRegDiagDeliveryCode.ResumeLayout(false);
            this.gbxRegDiagDeliveryCode.PerformLayout();
            this.gbxRegDiagDeliveryStatus.ResumeLayout(false);
            this.gbxRegDiagDeliveryStatus.PerformLayout();
            this.gbxRegDiagPrinterStatus.ResumeLayout(false);
            this.gbxRegDiagPrinterStatus.PerformLayout();
            this.gbxRegDiagMachineStatus.ResumeLayout(false);
            this.gbxRegDiagMachineStatus.PerformLayout();
            this.gbxRegDiagDiagnostics.ResumeLayout(false);
            this.gbxRegDiagDiagnostics.PerformLayout();
            this.gbxRegDiagCalibStatus.ResumeLayout(false);
            this.gbxRegDiagCalibStatus.PerformLayout();
            this.ResumeLayout(false);
        }

        private System.Windows.Forms.GroupBox gbxRegDiagDeliveryCode;
        private System.Windows.Forms.TextBox txtRegDiagFlowActive;
        private System.Windows.Forms.TextBox txtRegDiagDeliveryActive;
        private System.Windows.Forms.TextBox txtRegDiagGrossPresetsActive;
        private System.Windows.Forms.TextBox txtRegDiagNetPresetActive;
        private System.Windows.Forms.TextBox txtRegDiagStopGrossPreset;
        private System.Windows.Forms.TextBox txtRegDiagStopNetPreset;
        private System.Windows.Forms.TextBox txtRegDiagVCFActive;
        private System.Windows.Forms.TextBox txtRegDiagS1Closed;
        private System.Windows.Forms.TextBox txtRegDiagDeliveryBeginning;
        private System.Windows.Forms.TextBox txtRegDiagNewDeliveryQueue;
        private System.Windows.Forms.TextBox txtRegDiagInitWarning;
        private System.Windows.Forms.TextBox txtRegDiagConfigurationEvent;
        private System.Windows.Forms.TextBox txtRegDiagCalibrationEvent;
        private System.Windows.Forms.TextBox txtRegDiagShiftTicketCode;
        private System.Windows.Forms.TextBox txtRegDiagDeliveryTicketCode;
        private System.Windows.Forms.Label lblRegDiagInitWarning;
        private System.Windows.Forms.Label lblRegDiagCalibrationEvent;
        private System.Windows.Forms.Label lblRegDiagStopGrossPreset;
        private System.Windows.Forms.Label lblRegDiagGrossPresetsActive;
        private System.Windows.Forms.Label lblRegDiagDeliveryActive;
        private System.Windows.Forms.Label lblRegDiagFlowActive;
        private System.Windows.Forms.Label lblRegDiagShiftTicketCode;
        private System.Windows.Forms.Label lblRegDiagDeliveryTicketCode;
        private System.Windows.Forms.Label lblRegDiagVCFActive;
        private System.Windows.Forms.Label lblRegDiagS1Closed;
        private System.Windows.Forms.Label lblRegDiagDeliveryBeginning;
        private System.Windows.Forms.Label lblRegDiagNewDeliveryQueue;
        private System.Windows.Forms.Label lblRegDiagConfigurationEvent;
        private System.Windows.Forms.Label lblRegDiagStopNetPreset;
        private System.Windows.Forms.Label lblRegDiagNetPresetActive;
        private System.Windows.Forms.GroupBox gbxRegDiagDeliveryStatus;
        private System.Windows.Forms.TextBox txtRegDiagNoFlowStop;
        private System.Windows.Forms.TextBox txtRegDiagStopPause;
        private System.Windows.Forms.TextBox txtRegDiagTemperature;
        private System.Windows.Forms.TextBox txtRegDiagWatchdog;
        private System.Windows.Forms.TextBox txtRegDiagVCFSetup;
        private System.Windows.Forms.TextBox txtRegDiagVCFDomain;
        private System.Windows.Forms.TextBox txtRegDiagMeterCalibration;
        private System.Windows.Forms.TextBox txtRegDiagPulserFailure;
        private System.Windows.Forms.TextBox txtRegDiagPresetStop;
        private System.Windows.Forms.TextBox txtRegDiagPrintEnd;
        private System.Windows.Forms.TextBox txtRegDiagPowerFailure;
        private System.Windows.Forms.TextBox txtRegDiagPresetError;
        private System.Windows.Forms.TextBox txtRegDiagRS232LapPad;
        private System.Windows.Forms.TextBox txtRegDiagPrinter;
        private System.Windows.Forms.TextBox txtRegDiagDataAccess;
        private System.Windows.Forms.TextBox txtRegDiagROMCheck;
        private System.Windows.Forms.Label lblRegDiagPowerFailure;
        private System.Windows.Forms.Label lblRegDiagPrinter;
        private System.Windows.Forms.Label lblRegDiagDataAccess;
        private System.Windows.Forms.Label lblRegDiagPulserFailure;
        private System.Windows.Forms.Label lblRegDiagVCFDomain;
        private System.Windows.Forms.Label lblRegDiagVCFSetup;
        private System.Windows.Forms.Label lblRegDiagWatchdog;
        private System.Windows.Forms.Label lblRegDiagTemperature;
        private System.Windows.Forms.Label lblRegDiagROMCheck;
        private System.Windows.Forms.Label lblRegDiagNoFlowStop;
        private System.Windows.Forms.Label lblRegDiagStopPause;
        private System.Windows.Forms.Label lblRegDiagPrintEnd;
        private System.Windows.Forms.Label lblRegDiagPresetError;
        private System.Windows.Forms.Label lblRegDiagRS232LapPad;
        private System.Windows.Forms.Label lblRegDiagPresetStop;
        private System.Windows.Forms.Label lblRegDiagMeterCalibration;
        private System.Windows.Forms.GroupBox gbxRegDiagPrinterStatus;
        private System.Windows.Forms.TextBox txtRegDiagDeliveryTicket;
        private System.Windows.Forms.TextBox txtRegDiagShiftTicket;
        private System.Windows.Forms.TextBox txtRegDiagDiagnosticTicket;
        private System.Windows.Forms.TextBox txtRegDiagPassThroughTicket;
        private System.Windows.Forms.TextBox txtRegDiagPrinterError;
        private System.Windows.Forms.TextBox txtRegDiagPrinterBusy;
        private System.Windows.Forms.Label lblRegDiagShiftTicket;
        private System.Windows.Forms.Label lblRegDiagDiagnosticTicket;
        private System.Windows.Forms.Label lblRegDiagPrinterBusy;
        private System.Windows.Forms.Label lblRegDiagPrinterError;
        private System.Windows.Forms.Label lblRegDiagPassThroughTicket;
        private System.Windows.Forms.Label lblRegDiagDeliveryTicket;
        private System.Windows.Forms.GroupBox gbxRegDiagMachineStatus;
        private System.Windows.Forms.TextBox txtRegDiagSwitch;
        private System.Windows.Forms.TextBox txtRegDiagLCRState;
        private System.Windows.Forms.TextBox txtRegDiagPrinting;
        private System.Windows.Forms.TextBox txtRegDiagOtherError;
        private System.Windows.Forms.Label lblRegDiagOtherError;
        private System.Windows.Forms.Label lblRegDiagPrinting;
        private System.Windows.Forms.Label lblRegDiagLCRState;
        private System.Windows.Forms.Label lblRegDiagSwitch;
        private System.Windows.Forms.GroupBox gbxRegDiagDiagnostics;
        private System.Windows.Forms.TextBox txtRegDiagSupplyVoltage;
        private System.Windows.Forms.TextBox txtRegDiagFlowRate;
        private System.Windows.Forms.TextBox txtRegDiagSoftware;
        private System.Windows.Forms.TextBox txtRegDiagLanguage;
        private System.Windows.Forms.TextBox txtRegDiagTicket;
        private System.Windows.Forms.Label lblRegDiagLanguage;
        private System.Windows.Forms.Label lblRegDiagSoftware;
        private System.Windows.Forms.Label lblRegDiagSupplyVoltage;
        private System.Windows.Forms.Label lblRegDiagFlowRate;
        private System.Windows.Forms.Label lblRegDiagTicket;
        private System.Windows.Forms.Label lblRegDiagPulserFaults;
        private System.Windows.Forms.TextBox txtRegDiagPulserFaults;
        private System.Windows.Forms.Label lblRegDiagBootLoader;
        private System.Windows.Forms.TextBox txtRegDiagBootLoader;
        private System.Windows.Forms.GroupBox gbxRegDiagCalibStatus;
        private System.Windows.Forms.TextBox txtRegSSConfigurationEvent;
        private System.Windows.Forms.TextBox txtRegSSLastCalibration;
        private System.Windows.Forms.TextBox txtRegSSCalibrationNumber;
        private System.Windows.Forms.TextBox txtRegSSCalibrationEvent;
        private System.Windows.Forms.Label lblRegSSLastCalibration;
        private System.Windows.Forms.Label lblRegSSCalibrationNumber;
        private System.Windows.Forms.Label lblRegSSCalibrationEvent;
        private System.Windows.Forms.Label lblRegSSConfigurationEvent;
    }
}
