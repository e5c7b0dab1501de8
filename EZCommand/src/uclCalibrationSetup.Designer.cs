namespace EZCommand
{
    partial class uclCalibrationSetup
    {
        /// <summary>
        /// Required designer variable.
        /// </summary>
        private System.ComponentModel.IContainer components = null;

        /// <summary>
        /// Clean up any resources being used.
        /// </summary>
        /// <param name="disposing">true if managed resources should be disposed; otherwise, false.</param>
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
            System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(uclCalibrationSetup));
            this.txtRegCSGrossTotalizer = new System.Windows.Forms.TextBox();
            this.txtRegCSNetTotalizer = new System.Windows.Forms.TextBox();
            this.txtRegCSPercentError = new System.Windows.Forms.TextBox();
            this.txtRegCSLinearProverQuantity = new System.Windows.Forms.TextBox();
            this.txtRegCSFlowRate = new System.Windows.Forms.TextBox();
            this.txtRegCSProverQuantity = new System.Windows.Forms.TextBox();
            this.txtRegCSPulsePerUnit = new System.Windows.Forms.TextBox();
            this.txtRegCSAuxiliaryQuantity = new System.Windows.Forms.TextBox();
            this.txtRegCSAuxiliaryMultiplier = new System.Windows.Forms.TextBox();
            this.txtRegCSS1Close = new System.Windows.Forms.TextBox();
            this.txtRegCSBaseTemperature = new System.Windows.Forms.TextBox();
            this.txtRegCSCompensationParameter = new System.Windows.Forms.TextBox();
            this.txtRegCSCalibrationName = new System.Windows.Forms.TextBox();
            this.lblRegCSPointNumber = new System.Windows.Forms.Label();
            this.lblRegCSFlowRate = new System.Windows.Forms.Label();
            this.lblRegCSPercentError = new System.Windows.Forms.Label();
            this.lblRegCSLinearProverQuantity = new System.Windows.Forms.Label();
            this.lblRegCSAuxiliaryMultiplier = new System.Windows.Forms.Label();
            this.lblRegCSAuxiliaryQuanitity = new System.Windows.Forms.Label();
            this.lblRegCSAuxiliaryUnitOfMeasure = new System.Windows.Forms.Label();
            this.lblRegCSCalibrationName = new System.Windows.Forms.Label();
            this.lblRegCSCalibrationType = new System.Windows.Forms.Label();
            this.lblRegCSLinearizationMode = new System.Windows.Forms.Label();
            this.lblRegCSPulsePerUnit = new System.Windows.Forms.Label();
            this.lblRegCSProverQuantity = new System.Windows.Forms.Label();
            this.lblRegCSS1Close = new System.Windows.Forms.Label();
            this.lblRegCSNetTotalizer = new System.Windows.Forms.Label();
            this.lblRegCSGrossTotalizer = new System.Windows.Forms.Label();
            this.lblRegCSCompensationType = new System.Windows.Forms.Label();
            this.lblRegCSCompensationParameter = new System.Windows.Forms.Label();
            this.lblRegCSBaseTemperature = new System.Windows.Forms.Label();
            this.lblRegCSCalibrationCode = new System.Windows.Forms.Label();
            this.txtRegCSCalibrationCode = new System.Windows.Forms.TextBox();
            this.lblRegCSCalibrationNumber = new System.Windows.Forms.Label();
            this.lblRegCSAuxiliaryOutput1 = new System.Windows.Forms.Label();
            this.lblRegCSAuxiliaryOutput2 = new System.Windows.Forms.Label();
            this.btnRegCSBeginCalibration = new System.Windows.Forms.Button();
            this.btnRegCSEndCalibration = new System.Windows.Forms.Button();
            this.gbxRegCSLinearization = new System.Windows.Forms.GroupBox();
            this.btnRegCSSendLinearProverQuantity = new System.Windows.Forms.Button();
            this.cboRegCSPointNumber = new C1.Win.C1List.C1Combo();
            this.cboRegCSLinearizationMode = new C1.Win.C1List.C1Combo();
            this.btnRegCSClear = new System.Windows.Forms.Button();
            this.pnlRegCS1 = new System.Windows.Forms.Panel();
            this.lblRegCSAux2FlowRateToggle = new System.Windows.Forms.Label();
            this.txtRegCSAux2FlowRateToggle = new System.Windows.Forms.TextBox();
            this.txtRegCSAux1FlowRateToggle = new System.Windows.Forms.TextBox();
            this.lblRegCSFlowRateToggle = new System.Windows.Forms.Label();
            this.cboRegCSAuxiliaryOutput2 = new C1.Win.C1List.C1Combo();
            this.cboRegCSAuxiliaryOutput1 = new C1.Win.C1List.C1Combo();
            this.cboRegCSCompensationType = new C1.Win.C1List.C1Combo();
            this.cboRegCSCalibrationType = new C1.Win.C1List.C1Combo();
            this.cboRegCSAuxiliaryUnitOfMeasure = new C1.Win.C1List.C1Combo();
            this.pnlRegCS2 = new System.Windows.Forms.Panel();
            this.cboRegCSUnitOfMeasure = new C1.Win.C1List.C1Combo();
            this.txtRegCSFlowRate2 = new System.Windows.Forms.TextBox();
            this.btnRegCSSendProverQuantity = new System.Windows.Forms.Button();
            this.lblRegCSUnitOfMeasure = new System.Windows.Forms.Label();
            this.lblRegCSFlowRate2 = new System.Windows.Forms.Label();
            this.lblRegCSNetQuantity = new System.Windows.Forms.Label();
            this.lblRegCSTemperature = new System.Windows.Forms.Label();
            this.lblRegCSGrossQuantity = new System.Windows.Forms.Label();
            this.txtRegCSGrossQuantity = new System.Windows.Forms.TextBox();
            this.txtRegCSTemperature = new System.Windows.Forms.TextBox();
            this.txtRegCSNetQuantity = new System.Windows.Forms.TextBox();
            this.cboRegCSCalibrationNumber = new C1.Win.C1List.C1Combo();
            this.ttpCalibrationSetup = new System.Windows.Forms.ToolTip(this.components);
            this.btnRegCSApply = new System.Windows.Forms.Button();
            this.gbxRegCSLinearization.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.cboRegCSPointNumber)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.cboRegCSLinearizationMode)).BeginInit();
            this.pnlRegCS1.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.cboRegCSAuxiliaryOutput2)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.cboRegCSAuxiliaryOutput1)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.cboRegCSCompensationType)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.cboRegCSCalibrationType)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.cboRegCSAuxiliaryUnitOfMeasure)).BeginInit();
            this.pnlRegCS2.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.cboRegCSUnitOfMeasure)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.cboRegCSCalibrationNumber)).BeginInit();
            this.SuspendLayout();
            // 
            // txtRegCSGrossTotalizer
            // 
            this.txtRegCSGrossTotalizer.AccessibleName = "Gross Totalizer";
            this.txtRegCSGrossTotalizer.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtRegCSGrossTotalizer.Location = new System.Drawing.Point(130, 297);
            this.txtRegCSGrossTotalizer.MaxLength = 6;
            this.txtRegCSGrossTotalizer.Name = "txtRegCSGrossTotalizer";
            this.txtRegCSGrossTotalizer.Size = new System.Drawing.Size(109, 20);
            this.txtRegCSGrossTotalizer.TabIndex = 9;
            // 
            // txtRegCSNetTotalizer
            // 
            this.txtRegCSNetTotalizer.AccessibleName = "Net Totalizer";
            this.txtRegCSNetTotalizer.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtRegCSNetTotalizer.Location = new System.Drawing.Point(130, 323);
            this.txtRegCSNetTotalizer.MaxLength = 6;
            this.txtRegCSNetTotalizer.Name = "txtRegCSNetTotalizer";
            this.txtRegCSNetTotalizer.Size = new System.Drawing.Size(109, 20);
            this.txtRegCSNetTotalizer.TabIndex = 10;
            // 
            // txtRegCSPercentError
            // 
            this.txtRegCSPercentError.AccessibleName = "Percent Error";
            this.txtRegCSPercentError.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtRegCSPercentError.Location = new System.Drawing.Point(123, 98);
            this.txtRegCSPercentError.MaxLength = 6;
            this.txtRegCSPercentError.Name = "txtRegCSPercentError";
            this.txtRegCSPercentError.Size = new System.Drawing.Size(45, 20);
            this.txtRegCSPercentError.TabIndex = 3;
            // 
            // txtRegCSLinearProverQuantity
            // 
            this.txtRegCSLinearProverQuantity.AccessibleName = "Linear Prover Quantity";
            this.txtRegCSLinearProverQuantity.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtRegCSLinearProverQuantity.Location = new System.Drawing.Point(123, 124);
            this.txtRegCSLinearProverQuantity.MaxLength = 6;
            this.txtRegCSLinearProverQuantity.Name = "txtRegCSLinearProverQuantity";
            this.txtRegCSLinearProverQuantity.Size = new System.Drawing.Size(45, 20);
            this.txtRegCSLinearProverQuantity.TabIndex = 4;
            // 
            // txtRegCSFlowRate
            // 
            this.txtRegCSFlowRate.AccessibleName = "Flow Rate (GPM)";
            this.txtRegCSFlowRate.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtRegCSFlowRate.Location = new System.Drawing.Point(123, 72);
            this.txtRegCSFlowRate.MaxLength = 6;
            this.txtRegCSFlowRate.Name = "txtRegCSFlowRate";
            this.txtRegCSFlowRate.Size = new System.Drawing.Size(45, 20);
            this.txtRegCSFlowRate.TabIndex = 2;
            // 
            // txtRegCSProverQuantity
            // 
            this.txtRegCSProverQuantity.AccessibleName = "Prover Quantity";
            this.txtRegCSProverQuantity.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtRegCSProverQuantity.Location = new System.Drawing.Point(131, 166);
            this.txtRegCSProverQuantity.MaxLength = 6;
            this.txtRegCSProverQuantity.Name = "txtRegCSProverQuantity";
            this.txtRegCSProverQuantity.Size = new System.Drawing.Size(109, 20);
            this.txtRegCSProverQuantity.TabIndex = 9;
            // 
            // txtRegCSPulsePerUnit
            // 
            this.txtRegCSPulsePerUnit.AccessibleName = "Pulse/Unit <k-Factor>";
            this.txtRegCSPulsePerUnit.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtRegCSPulsePerUnit.Location = new System.Drawing.Point(131, 139);
            this.txtRegCSPulsePerUnit.MaxLength = 6;
            this.txtRegCSPulsePerUnit.Name = "txtRegCSPulsePerUnit";
            this.txtRegCSPulsePerUnit.Size = new System.Drawing.Size(109, 20);
            this.txtRegCSPulsePerUnit.TabIndex = 8;
            // 
            // txtRegCSAuxiliaryQuantity
            // 
            this.txtRegCSAuxiliaryQuantity.AccessibleName = "Auxiliary Quantity";
            this.txtRegCSAuxiliaryQuantity.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtRegCSAuxiliaryQuantity.Location = new System.Drawing.Point(131, 36);
            this.txtRegCSAuxiliaryQuantity.MaxLength = 6;
            this.txtRegCSAuxiliaryQuantity.Name = "txtRegCSAuxiliaryQuantity";
            this.txtRegCSAuxiliaryQuantity.Size = new System.Drawing.Size(45, 20);
            this.txtRegCSAuxiliaryQuantity.TabIndex = 2;
            // 
            // txtRegCSAuxiliaryMultiplier
            // 
            this.txtRegCSAuxiliaryMultiplier.AccessibleName = "Auxiliary Mutliplier";
            this.txtRegCSAuxiliaryMultiplier.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtRegCSAuxiliaryMultiplier.Location = new System.Drawing.Point(131, 9);
            this.txtRegCSAuxiliaryMultiplier.MaxLength = 6;
            this.txtRegCSAuxiliaryMultiplier.Name = "txtRegCSAuxiliaryMultiplier";
            this.txtRegCSAuxiliaryMultiplier.Size = new System.Drawing.Size(45, 20);
            this.txtRegCSAuxiliaryMultiplier.TabIndex = 0;
            // 
            // txtRegCSS1Close
            // 
            this.txtRegCSS1Close.AccessibleName = "S1 Close";
            this.txtRegCSS1Close.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtRegCSS1Close.Location = new System.Drawing.Point(130, 271);
            this.txtRegCSS1Close.MaxLength = 8;
            this.txtRegCSS1Close.Name = "txtRegCSS1Close";
            this.txtRegCSS1Close.Size = new System.Drawing.Size(45, 20);
            this.txtRegCSS1Close.TabIndex = 8;
            // 
            // txtRegCSBaseTemperature
            // 
            this.txtRegCSBaseTemperature.AccessibleName = "Base Temperature";
            this.txtRegCSBaseTemperature.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtRegCSBaseTemperature.Location = new System.Drawing.Point(130, 137);
            this.txtRegCSBaseTemperature.MaxLength = 6;
            this.txtRegCSBaseTemperature.Name = "txtRegCSBaseTemperature";
            this.txtRegCSBaseTemperature.Size = new System.Drawing.Size(91, 20);
            this.txtRegCSBaseTemperature.TabIndex = 5;
            // 
            // txtRegCSCompensationParameter
            // 
            this.txtRegCSCompensationParameter.AccessibleName = "Compensation Parameter";
            this.txtRegCSCompensationParameter.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtRegCSCompensationParameter.Location = new System.Drawing.Point(130, 111);
            this.txtRegCSCompensationParameter.MaxLength = 6;
            this.txtRegCSCompensationParameter.Name = "txtRegCSCompensationParameter";
            this.txtRegCSCompensationParameter.Size = new System.Drawing.Size(91, 20);
            this.txtRegCSCompensationParameter.TabIndex = 4;
            // 
            // txtRegCSCalibrationName
            // 
            this.txtRegCSCalibrationName.AccessibleName = "Calibration Name";
            this.txtRegCSCalibrationName.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtRegCSCalibrationName.Location = new System.Drawing.Point(130, 28);
            this.txtRegCSCalibrationName.MaxLength = 15;
            this.txtRegCSCalibrationName.Name = "txtRegCSCalibrationName";
            this.txtRegCSCalibrationName.Size = new System.Drawing.Size(109, 20);
            this.txtRegCSCalibrationName.TabIndex = 1;
            // 
            // lblRegCSPointNumber
            // 
            this.lblRegCSPointNumber.AutoSize = true;
            this.lblRegCSPointNumber.Location = new System.Drawing.Point(48, 48);
            this.lblRegCSPointNumber.Name = "lblRegCSPointNumber";
            this.lblRegCSPointNumber.Size = new System.Drawing.Size(74, 13);
            this.lblRegCSPointNumber.TabIndex = 144;
            this.lblRegCSPointNumber.Text = "Point Number:";
            // 
            // lblRegCSFlowRate
            // 
            this.lblRegCSFlowRate.AutoSize = true;
            this.lblRegCSFlowRate.Location = new System.Drawing.Point(31, 75);
            this.lblRegCSFlowRate.Name = "lblRegCSFlowRate";
            this.lblRegCSFlowRate.Size = new System.Drawing.Size(91, 13);
            this.lblRegCSFlowRate.TabIndex = 143;
            this.lblRegCSFlowRate.Text = "Flow Rate (GPM):";
            // 
            // lblRegCSPercentError
            // 
            this.lblRegCSPercentError.AutoSize = true;
            this.lblRegCSPercentError.Location = new System.Drawing.Point(50, 102);
            this.lblRegCSPercentError.Name = "lblRegCSPercentError";
            this.lblRegCSPercentError.Size = new System.Drawing.Size(72, 13);
            this.lblRegCSPercentError.TabIndex = 142;
            this.lblRegCSPercentError.Text = "Percent Error:";
            // 
            // lblRegCSLinearProverQuantity
            // 
            this.lblRegCSLinearProverQuantity.AutoSize = true;
            this.lblRegCSLinearProverQuantity.Location = new System.Drawing.Point(7, 128);
            this.lblRegCSLinearProverQuantity.Name = "lblRegCSLinearProverQuantity";
            this.lblRegCSLinearProverQuantity.Size = new System.Drawing.Size(115, 13);
            this.lblRegCSLinearProverQuantity.TabIndex = 141;
            this.lblRegCSLinearProverQuantity.Text = "Linear Prover Quantity:";
            // 
            // lblRegCSAuxiliaryMultiplier
            // 
            this.lblRegCSAuxiliaryMultiplier.AutoSize = true;
            this.lblRegCSAuxiliaryMultiplier.Location = new System.Drawing.Point(38, 13);
            this.lblRegCSAuxiliaryMultiplier.Name = "lblRegCSAuxiliaryMultiplier";
            this.lblRegCSAuxiliaryMultiplier.Size = new System.Drawing.Size(92, 13);
            this.lblRegCSAuxiliaryMultiplier.TabIndex = 140;
            this.lblRegCSAuxiliaryMultiplier.Text = "Auxiliary Multiplier:";
            // 
            // lblRegCSAuxiliaryQuanitity
            // 
            this.lblRegCSAuxiliaryQuanitity.AutoSize = true;
            this.lblRegCSAuxiliaryQuanitity.Location = new System.Drawing.Point(40, 39);
            this.lblRegCSAuxiliaryQuanitity.Name = "lblRegCSAuxiliaryQuanitity";
            this.lblRegCSAuxiliaryQuanitity.Size = new System.Drawing.Size(90, 13);
            this.lblRegCSAuxiliaryQuanitity.TabIndex = 139;
            this.lblRegCSAuxiliaryQuanitity.Text = "Auxiliary Quantity:";
            // 
            // lblRegCSAuxiliaryUnitOfMeasure
            // 
            this.lblRegCSAuxiliaryUnitOfMeasure.AutoSize = true;
            this.lblRegCSAuxiliaryUnitOfMeasure.Location = new System.Drawing.Point(4, 66);
            this.lblRegCSAuxiliaryUnitOfMeasure.Name = "lblRegCSAuxiliaryUnitOfMeasure";
            this.lblRegCSAuxiliaryUnitOfMeasure.Size = new System.Drawing.Size(126, 13);
            this.lblRegCSAuxiliaryUnitOfMeasure.TabIndex = 138;
            this.lblRegCSAuxiliaryUnitOfMeasure.Text = "Auxiliary Unit of Measure:";
            // 
            // lblRegCSCalibrationName
            // 
            this.lblRegCSCalibrationName.AutoSize = true;
            this.lblRegCSCalibrationName.Location = new System.Drawing.Point(39, 31);
            this.lblRegCSCalibrationName.Name = "lblRegCSCalibrationName";
            this.lblRegCSCalibrationName.Size = new System.Drawing.Size(90, 13);
            this.lblRegCSCalibrationName.TabIndex = 135;
            this.lblRegCSCalibrationName.Text = "Calibration Name:";
            // 
            // lblRegCSCalibrationType
            // 
            this.lblRegCSCalibrationType.AutoSize = true;
            this.lblRegCSCalibrationType.Location = new System.Drawing.Point(43, 59);
            this.lblRegCSCalibrationType.Name = "lblRegCSCalibrationType";
            this.lblRegCSCalibrationType.Size = new System.Drawing.Size(86, 13);
            this.lblRegCSCalibrationType.TabIndex = 134;
            this.lblRegCSCalibrationType.Text = "Calibration Type:";
            // 
            // lblRegCSLinearizationMode
            // 
            this.lblRegCSLinearizationMode.AutoSize = true;
            this.lblRegCSLinearizationMode.Location = new System.Drawing.Point(23, 20);
            this.lblRegCSLinearizationMode.Name = "lblRegCSLinearizationMode";
            this.lblRegCSLinearizationMode.Size = new System.Drawing.Size(99, 13);
            this.lblRegCSLinearizationMode.TabIndex = 133;
            this.lblRegCSLinearizationMode.Text = "Linearization Mode:";
            // 
            // lblRegCSPulsePerUnit
            // 
            this.lblRegCSPulsePerUnit.AutoSize = true;
            this.lblRegCSPulsePerUnit.Location = new System.Drawing.Point(15, 142);
            this.lblRegCSPulsePerUnit.Name = "lblRegCSPulsePerUnit";
            this.lblRegCSPulsePerUnit.Size = new System.Drawing.Size(114, 13);
            this.lblRegCSPulsePerUnit.TabIndex = 132;
            this.lblRegCSPulsePerUnit.Text = "Pulse/Unit <k-Factor>:";
            // 
            // lblRegCSProverQuantity
            // 
            this.lblRegCSProverQuantity.AutoSize = true;
            this.lblRegCSProverQuantity.Location = new System.Drawing.Point(46, 169);
            this.lblRegCSProverQuantity.Name = "lblRegCSProverQuantity";
            this.lblRegCSProverQuantity.Size = new System.Drawing.Size(83, 13);
            this.lblRegCSProverQuantity.TabIndex = 131;
            this.lblRegCSProverQuantity.Text = "Prover Quantity:";
            // 
            // lblRegCSS1Close
            // 
            this.lblRegCSS1Close.AutoSize = true;
            this.lblRegCSS1Close.Location = new System.Drawing.Point(75, 274);
            this.lblRegCSS1Close.Name = "lblRegCSS1Close";
            this.lblRegCSS1Close.Size = new System.Drawing.Size(52, 13);
            this.lblRegCSS1Close.TabIndex = 130;
            this.lblRegCSS1Close.Text = "S1 Close:";
            // 
            // lblRegCSNetTotalizer
            // 
            this.lblRegCSNetTotalizer.AutoSize = true;
            this.lblRegCSNetTotalizer.Location = new System.Drawing.Point(57, 326);
            this.lblRegCSNetTotalizer.Name = "lblRegCSNetTotalizer";
            this.lblRegCSNetTotalizer.Size = new System.Drawing.Size(70, 13);
            this.lblRegCSNetTotalizer.TabIndex = 129;
            this.lblRegCSNetTotalizer.Text = "Net Totalizer:";
            // 
            // lblRegCSGrossTotalizer
            // 
            this.lblRegCSGrossTotalizer.AutoSize = true;
            this.lblRegCSGrossTotalizer.Location = new System.Drawing.Point(47, 300);
            this.lblRegCSGrossTotalizer.Name = "lblRegCSGrossTotalizer";
            this.lblRegCSGrossTotalizer.Size = new System.Drawing.Size(80, 13);
            this.lblRegCSGrossTotalizer.TabIndex = 128;
            this.lblRegCSGrossTotalizer.Text = "Gross Totalizer:";
            // 
            // lblRegCSCompensationType
            // 
            this.lblRegCSCompensationType.AutoSize = true;
            this.lblRegCSCompensationType.Location = new System.Drawing.Point(25, 87);
            this.lblRegCSCompensationType.Name = "lblRegCSCompensationType";
            this.lblRegCSCompensationType.Size = new System.Drawing.Size(104, 13);
            this.lblRegCSCompensationType.TabIndex = 127;
            this.lblRegCSCompensationType.Text = "Compensation Type:";
            // 
            // lblRegCSCompensationParameter
            // 
            this.lblRegCSCompensationParameter.AutoSize = true;
            this.lblRegCSCompensationParameter.Location = new System.Drawing.Point(2, 114);
            this.lblRegCSCompensationParameter.Name = "lblRegCSCompensationParameter";
            this.lblRegCSCompensationParameter.Size = new System.Drawing.Size(128, 13);
            this.lblRegCSCompensationParameter.TabIndex = 126;
            this.lblRegCSCompensationParameter.Text = "Compensation Parameter:";
            // 
            // lblRegCSBaseTemperature
            // 
            this.lblRegCSBaseTemperature.AutoSize = true;
            this.lblRegCSBaseTemperature.Location = new System.Drawing.Point(32, 140);
            this.lblRegCSBaseTemperature.Name = "lblRegCSBaseTemperature";
            this.lblRegCSBaseTemperature.Size = new System.Drawing.Size(97, 13);
            this.lblRegCSBaseTemperature.TabIndex = 125;
            this.lblRegCSBaseTemperature.Text = "Base Temperature:";
            // 
            // lblRegCSCalibrationCode
            // 
            this.lblRegCSCalibrationCode.AutoSize = true;
            this.lblRegCSCalibrationCode.Location = new System.Drawing.Point(42, 5);
            this.lblRegCSCalibrationCode.Name = "lblRegCSCalibrationCode";
            this.lblRegCSCalibrationCode.Size = new System.Drawing.Size(87, 13);
            this.lblRegCSCalibrationCode.TabIndex = 118;
            this.lblRegCSCalibrationCode.Text = "Calibration Code:";
            // 
            // txtRegCSCalibrationCode
            // 
            this.txtRegCSCalibrationCode.AccessibleName = "Calibration Code";
            this.txtRegCSCalibrationCode.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtRegCSCalibrationCode.Location = new System.Drawing.Point(130, 3);
            this.txtRegCSCalibrationCode.MaxLength = 5;
            this.txtRegCSCalibrationCode.Name = "txtRegCSCalibrationCode";
            this.txtRegCSCalibrationCode.Size = new System.Drawing.Size(45, 20);
            this.txtRegCSCalibrationCode.TabIndex = 0;
            // 
            // lblRegCSCalibrationNumber
            // 
            this.lblRegCSCalibrationNumber.AutoSize = true;
            this.lblRegCSCalibrationNumber.Location = new System.Drawing.Point(30, 16);
            this.lblRegCSCalibrationNumber.Name = "lblRegCSCalibrationNumber";
            this.lblRegCSCalibrationNumber.Size = new System.Drawing.Size(99, 13);
            this.lblRegCSCalibrationNumber.TabIndex = 116;
            this.lblRegCSCalibrationNumber.Text = "Calibration Number:";
            // 
            // lblRegCSAuxiliaryOutput1
            // 
            this.lblRegCSAuxiliaryOutput1.AutoSize = true;
            this.lblRegCSAuxiliaryOutput1.Location = new System.Drawing.Point(37, 167);
            this.lblRegCSAuxiliaryOutput1.Name = "lblRegCSAuxiliaryOutput1";
            this.lblRegCSAuxiliaryOutput1.Size = new System.Drawing.Size(92, 13);
            this.lblRegCSAuxiliaryOutput1.TabIndex = 169;
            this.lblRegCSAuxiliaryOutput1.Text = "Auxiliary Output 1:";
            // 
            // lblRegCSAuxiliaryOutput2
            // 
            this.lblRegCSAuxiliaryOutput2.AutoSize = true;
            this.lblRegCSAuxiliaryOutput2.Location = new System.Drawing.Point(34, 222);
            this.lblRegCSAuxiliaryOutput2.Name = "lblRegCSAuxiliaryOutput2";
            this.lblRegCSAuxiliaryOutput2.Size = new System.Drawing.Size(92, 13);
            this.lblRegCSAuxiliaryOutput2.TabIndex = 171;
            this.lblRegCSAuxiliaryOutput2.Text = "Auxiliary Output 2:";
            // 
            // btnRegCSBeginCalibration
            // 
            this.btnRegCSBeginCalibration.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.btnRegCSBeginCalibration.Location = new System.Drawing.Point(299, 417);
            this.btnRegCSBeginCalibration.Name = "btnRegCSBeginCalibration";
            this.btnRegCSBeginCalibration.Size = new System.Drawing.Size(100, 23);
            this.btnRegCSBeginCalibration.TabIndex = 12;
            this.btnRegCSBeginCalibration.Text = "&Begin Calibration";
            this.btnRegCSBeginCalibration.UseVisualStyleBackColor = true;
            this.btnRegCSBeginCalibration.Click += new System.EventHandler(this.btnRegCSBeginCalibration_Click);
            // 
            // btnRegCSEndCalibration
            // 
            this.btnRegCSEndCalibration.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.btnRegCSEndCalibration.Location = new System.Drawing.Point(405, 417);
            this.btnRegCSEndCalibration.Name = "btnRegCSEndCalibration";
            this.btnRegCSEndCalibration.Size = new System.Drawing.Size(100, 23);
            this.btnRegCSEndCalibration.TabIndex = 13;
            this.btnRegCSEndCalibration.Text = "&End Calibration";
            this.btnRegCSEndCalibration.UseVisualStyleBackColor = true;
            this.btnRegCSEndCalibration.Click += new System.EventHandler(this.btnRegCSEndCalibration_Click);
            // 
            // gbxRegCSLinearization
            // 
            this.gbxRegCSLinearization.Controls.Add(this.lblRegCSFlowRate);
            this.gbxRegCSLinearization.Controls.Add(this.btnRegCSSendLinearProverQuantity);
            this.gbxRegCSLinearization.Controls.Add(this.cboRegCSPointNumber);
            this.gbxRegCSLinearization.Controls.Add(this.txtRegCSFlowRate);
            this.gbxRegCSLinearization.Controls.Add(this.txtRegCSLinearProverQuantity);
            this.gbxRegCSLinearization.Controls.Add(this.txtRegCSPercentError);
            this.gbxRegCSLinearization.Controls.Add(this.lblRegCSPointNumber);
            this.gbxRegCSLinearization.Controls.Add(this.lblRegCSPercentError);
            this.gbxRegCSLinearization.Controls.Add(this.lblRegCSLinearProverQuantity);
            this.gbxRegCSLinearization.Controls.Add(this.lblRegCSLinearizationMode);
            this.gbxRegCSLinearization.Controls.Add(this.cboRegCSLinearizationMode);
            this.gbxRegCSLinearization.Location = new System.Drawing.Point(8, 194);
            this.gbxRegCSLinearization.Name = "gbxRegCSLinearization";
            this.gbxRegCSLinearization.Size = new System.Drawing.Size(322, 160);
            this.gbxRegCSLinearization.TabIndex = 11;
            this.gbxRegCSLinearization.TabStop = false;
            this.gbxRegCSLinearization.Text = "Linearization";
            // 
            // btnRegCSSendLinearProverQuantity
            // 
            this.btnRegCSSendLinearProverQuantity.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.btnRegCSSendLinearProverQuantity.Location = new System.Drawing.Point(238, 123);
            this.btnRegCSSendLinearProverQuantity.Name = "btnRegCSSendLinearProverQuantity";
            this.btnRegCSSendLinearProverQuantity.Size = new System.Drawing.Size(75, 23);
            this.btnRegCSSendLinearProverQuantity.TabIndex = 5;
            this.btnRegCSSendLinearProverQuantity.Text = "Change";
            this.btnRegCSSendLinearProverQuantity.UseVisualStyleBackColor = true;
            this.btnRegCSSendLinearProverQuantity.Click += new System.EventHandler(this.btnRegCSSendLinearProverQuantity_Click);
            // 
            // cboRegCSPointNumber
            // 
            this.cboRegCSPointNumber.AccessibleName = "Point Number";
            this.cboRegCSPointNumber.AddItemSeparator = ';';
            this.cboRegCSPointNumber.AllowColMove = false;
            this.cboRegCSPointNumber.AllowSort = false;
            this.cboRegCSPointNumber.AlternatingRows = true;
            this.cboRegCSPointNumber.AutoSize = false;
            this.cboRegCSPointNumber.Caption = "";
            this.cboRegCSPointNumber.CaptionHeight = 17;
            this.cboRegCSPointNumber.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal;
            this.cboRegCSPointNumber.ColumnCaptionHeight = 17;
            this.cboRegCSPointNumber.ColumnFooterHeight = 17;
            this.cboRegCSPointNumber.ColumnHeaders = false;
            this.cboRegCSPointNumber.ComboStyle = C1.Win.C1List.ComboStyleEnum.DropdownList;
            this.cboRegCSPointNumber.ContentHeight = 16;
            this.cboRegCSPointNumber.DataMode = C1.Win.C1List.DataModeEnum.AddItem;
            this.cboRegCSPointNumber.DeadAreaBackColor = System.Drawing.Color.Empty;
            this.cboRegCSPointNumber.DefColWidth = 20;
            this.cboRegCSPointNumber.EditorBackColor = System.Drawing.SystemColors.Window;
            this.cboRegCSPointNumber.EditorFont = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.cboRegCSPointNumber.EditorForeColor = System.Drawing.SystemColors.WindowText;
            this.cboRegCSPointNumber.EditorHeight = 16;
            this.cboRegCSPointNumber.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.cboRegCSPointNumber.Images.Add(((System.Drawing.Image)(resources.GetObject("cboRegCSPointNumber.Images"))));
            this.cboRegCSPointNumber.ItemHeight = 15;
            this.cboRegCSPointNumber.Location = new System.Drawing.Point(123, 44);
            this.cboRegCSPointNumber.MatchEntryTimeout = ((long)(2000));
            this.cboRegCSPointNumber.MaxDropDownItems = ((short)(20));
            this.cboRegCSPointNumber.MaxLength = 32767;
            this.cboRegCSPointNumber.MouseCursor = System.Windows.Forms.Cursors.Default;
            this.cboRegCSPointNumber.Name = "cboRegCSPointNumber";
            this.cboRegCSPointNumber.RowSubDividerColor = System.Drawing.Color.DarkGray;
            this.cboRegCSPointNumber.Size = new System.Drawing.Size(45, 22);
            this.cboRegCSPointNumber.TabIndex = 1;
            this.cboRegCSPointNumber.PropBag = resources.GetString("cboRegCSPointNumber.PropBag");
            // 
            // cboRegCSLinearizationMode
            // 
            this.cboRegCSLinearizationMode.AccessibleName = "Linearization Mode";
            this.cboRegCSLinearizationMode.AddItemSeparator = ';';
            this.cboRegCSLinearizationMode.AllowColMove = false;
            this.cboRegCSLinearizationMode.AllowSort = false;
            this.cboRegCSLinearizationMode.AlternatingRows = true;
            this.cboRegCSLinearizationMode.AutoSize = false;
            this.cboRegCSLinearizationMode.Caption = "";
            this.cboRegCSLinearizationMode.CaptionHeight = 17;
            this.cboRegCSLinearizationMode.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal;
            this.cboRegCSLinearizationMode.ColumnCaptionHeight = 17;
            this.cboRegCSLinearizationMode.ColumnFooterHeight = 17;
            this.cboRegCSLinearizationMode.ColumnHeaders = false;
            this.cboRegCSLinearizationMode.ComboStyle = C1.Win.C1List.ComboStyleEnum.DropdownList;
            this.cboRegCSLinearizationMode.ContentHeight = 16;
            this.cboRegCSLinearizationMode.DataMode = C1.Win.C1List.DataModeEnum.AddItem;
            this.cboRegCSLinearizationMode.DeadAreaBackColor = System.Drawing.Color.Empty;
            this.cboRegCSLinearizationMode.DefColWidth = 20;
            this.cboRegCSLinearizationMode.EditorBackColor = System.Drawing.SystemColors.Window;
            this.cboRegCSLinearizationMode.EditorFont = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.cboRegCSLinearizationMode.EditorForeColor = System.Drawing.SystemColors.WindowText;
            this.cboRegCSLinearizationMode.EditorHeight = 16;
            this.cboRegCSLinearizationMode.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.cboRegCSLinearizationMode.Images.Add(((System.Drawing.Image)(resources.GetObject("cboRegCSLinearizationMode.Images"))));
            this.cboRegCSLinearizationMode.ItemHeight = 15;
            this.cboRegCSLinearizationMode.Location = new System.Drawing.Point(123, 16);
            this.cboRegCSLinearizationMode.MatchEntryTimeout = ((long)(2000));
            this.cboRegCSLinearizationMode.MaxDropDownItems = ((short)(20));
            this.cboRegCSLinearizationMode.MaxLength = 32767;
            this.cboRegCSLinearizationMode.MouseCursor = System.Windows.Forms.Cursors.Default;
            this.cboRegCSLinearizationMode.Name = "cboRegCSLinearizationMode";
            this.cboRegCSLinearizationMode.RowSubDividerColor = System.Drawing.Color.DarkGray;
            this.cboRegCSLinearizationMode.Size = new System.Drawing.Size(79, 22);
            this.cboRegCSLinearizationMode.TabIndex = 0;
            this.cboRegCSLinearizationMode.PropBag = resources.GetString("cboRegCSLinearizationMode.PropBag");
            // 
            // btnRegCSClear
            // 
            this.btnRegCSClear.Location = new System.Drawing.Point(592, 417);
            this.btnRegCSClear.Name = "btnRegCSClear";
            this.btnRegCSClear.Size = new System.Drawing.Size(84, 23);
            this.btnRegCSClear.TabIndex = 14;
            this.btnRegCSClear.Text = "Restore";
            this.btnRegCSClear.UseVisualStyleBackColor = true;
            this.btnRegCSClear.Click += new System.EventHandler(this.btnRegCSClear_Click);
            // 
            // pnlRegCS1
            // 
            this.pnlRegCS1.Controls.Add(this.lblRegCSAux2FlowRateToggle);
            this.pnlRegCS1.Controls.Add(this.txtRegCSAux2FlowRateToggle);
            this.pnlRegCS1.Controls.Add(this.txtRegCSAux1FlowRateToggle);
            this.pnlRegCS1.Controls.Add(this.lblRegCSFlowRateToggle);
            this.pnlRegCS1.Controls.Add(this.cboRegCSAuxiliaryOutput2);
            this.pnlRegCS1.Controls.Add(this.cboRegCSAuxiliaryOutput1);
            this.pnlRegCS1.Controls.Add(this.cboRegCSCompensationType);
            this.pnlRegCS1.Controls.Add(this.cboRegCSCalibrationType);
            this.pnlRegCS1.Controls.Add(this.txtRegCSCalibrationCode);
            this.pnlRegCS1.Controls.Add(this.lblRegCSCalibrationCode);
            this.pnlRegCS1.Controls.Add(this.lblRegCSBaseTemperature);
            this.pnlRegCS1.Controls.Add(this.lblRegCSCompensationParameter);
            this.pnlRegCS1.Controls.Add(this.lblRegCSCompensationType);
            this.pnlRegCS1.Controls.Add(this.lblRegCSS1Close);
            this.pnlRegCS1.Controls.Add(this.lblRegCSCalibrationType);
            this.pnlRegCS1.Controls.Add(this.lblRegCSCalibrationName);
            this.pnlRegCS1.Controls.Add(this.lblRegCSAuxiliaryOutput2);
            this.pnlRegCS1.Controls.Add(this.lblRegCSAuxiliaryOutput1);
            this.pnlRegCS1.Controls.Add(this.lblRegCSGrossTotalizer);
            this.pnlRegCS1.Controls.Add(this.txtRegCSCalibrationName);
            this.pnlRegCS1.Controls.Add(this.txtRegCSCompensationParameter);
            this.pnlRegCS1.Controls.Add(this.txtRegCSBaseTemperature);
            this.pnlRegCS1.Controls.Add(this.txtRegCSS1Close);
            this.pnlRegCS1.Controls.Add(this.lblRegCSNetTotalizer);
            this.pnlRegCS1.Controls.Add(this.txtRegCSNetTotalizer);
            this.pnlRegCS1.Controls.Add(this.txtRegCSGrossTotalizer);
            this.pnlRegCS1.Location = new System.Drawing.Point(0, 37);
            this.pnlRegCS1.Name = "pnlRegCS1";
            this.pnlRegCS1.Size = new System.Drawing.Size(288, 363);
            this.pnlRegCS1.TabIndex = 1;
            // 
            // lblRegCSAux2FlowRateToggle
            // 
            this.lblRegCSAux2FlowRateToggle.AutoSize = true;
            this.lblRegCSAux2FlowRateToggle.Location = new System.Drawing.Point(31, 248);
            this.lblRegCSAux2FlowRateToggle.Name = "lblRegCSAux2FlowRateToggle";
            this.lblRegCSAux2FlowRateToggle.Size = new System.Drawing.Size(98, 13);
            this.lblRegCSAux2FlowRateToggle.TabIndex = 211;
            this.lblRegCSAux2FlowRateToggle.Text = "Aux 2 Flow Toggle:";
            // 
            // txtRegCSAux2FlowRateToggle
            // 
            this.txtRegCSAux2FlowRateToggle.AccessibleName = "Aux 2 Flow Toggle";
            this.txtRegCSAux2FlowRateToggle.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtRegCSAux2FlowRateToggle.Location = new System.Drawing.Point(130, 245);
            this.txtRegCSAux2FlowRateToggle.MaxLength = 6;
            this.txtRegCSAux2FlowRateToggle.Name = "txtRegCSAux2FlowRateToggle";
            this.txtRegCSAux2FlowRateToggle.ReadOnly = true;
            this.txtRegCSAux2FlowRateToggle.Size = new System.Drawing.Size(63, 20);
            this.txtRegCSAux2FlowRateToggle.TabIndex = 210;
            // 
            // txtRegCSAux1FlowRateToggle
            // 
            this.txtRegCSAux1FlowRateToggle.AccessibleName = "Aux 1 Flow Toggle";
            this.txtRegCSAux1FlowRateToggle.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtRegCSAux1FlowRateToggle.Location = new System.Drawing.Point(130, 191);
            this.txtRegCSAux1FlowRateToggle.MaxLength = 6;
            this.txtRegCSAux1FlowRateToggle.Name = "txtRegCSAux1FlowRateToggle";
            this.txtRegCSAux1FlowRateToggle.ReadOnly = true;
            this.txtRegCSAux1FlowRateToggle.Size = new System.Drawing.Size(63, 20);
            this.txtRegCSAux1FlowRateToggle.TabIndex = 209;
            // 
            // lblRegCSFlowRateToggle
            // 
            this.lblRegCSFlowRateToggle.AutoSize = true;
            this.lblRegCSFlowRateToggle.Location = new System.Drawing.Point(29, 194);
            this.lblRegCSFlowRateToggle.Name = "lblRegCSFlowRateToggle";
            this.lblRegCSFlowRateToggle.Size = new System.Drawing.Size(98, 13);
            this.lblRegCSFlowRateToggle.TabIndex = 208;
            this.lblRegCSFlowRateToggle.Text = "Aux 1 Flow Toggle:";
            // 
            // cboRegCSAuxiliaryOutput2
            // 
            this.cboRegCSAuxiliaryOutput2.AccessibleName = "Auxiliary Output 2";
            this.cboRegCSAuxiliaryOutput2.AddItemSeparator = ';';
            this.cboRegCSAuxiliaryOutput2.AllowColMove = false;
            this.cboRegCSAuxiliaryOutput2.AllowSort = false;
            this.cboRegCSAuxiliaryOutput2.AlternatingRows = true;
            this.cboRegCSAuxiliaryOutput2.AutoSize = false;
            this.cboRegCSAuxiliaryOutput2.Caption = "";
            this.cboRegCSAuxiliaryOutput2.CaptionHeight = 17;
            this.cboRegCSAuxiliaryOutput2.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal;
            this.cboRegCSAuxiliaryOutput2.ColumnCaptionHeight = 17;
            this.cboRegCSAuxiliaryOutput2.ColumnFooterHeight = 17;
            this.cboRegCSAuxiliaryOutput2.ColumnHeaders = false;
            this.cboRegCSAuxiliaryOutput2.ComboStyle = C1.Win.C1List.ComboStyleEnum.DropdownList;
            this.cboRegCSAuxiliaryOutput2.ContentHeight = 16;
            this.cboRegCSAuxiliaryOutput2.DataMode = C1.Win.C1List.DataModeEnum.AddItem;
            this.cboRegCSAuxiliaryOutput2.DeadAreaBackColor = System.Drawing.Color.Empty;
            this.cboRegCSAuxiliaryOutput2.DefColWidth = 20;
            this.cboRegCSAuxiliaryOutput2.EditorBackColor = System.Drawing.SystemColors.Window;
            this.cboRegCSAuxiliaryOutput2.EditorFont = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.cboRegCSAuxiliaryOutput2.EditorForeColor = System.Drawing.SystemColors.WindowText;
            this.cboRegCSAuxiliaryOutput2.EditorHeight = 16;
            this.cboRegCSAuxiliaryOutput2.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.cboRegCSAuxiliaryOutput2.Images.Add(((System.Drawing.Image)(resources.GetObject("cboRegCSAuxiliaryOutput2.Images"))));
            this.cboRegCSAuxiliaryOutput2.ItemHeight = 15;
            this.cboRegCSAuxiliaryOutput2.Location = new System.Drawing.Point(130, 217);
            this.cboRegCSAuxiliaryOutput2.MatchEntryTimeout = ((long)(2000));
            this.cboRegCSAuxiliaryOutput2.MaxDropDownItems = ((short)(20));
            this.cboRegCSAuxiliaryOutput2.MaxLength = 32767;
            this.cboRegCSAuxiliaryOutput2.MouseCursor = System.Windows.Forms.Cursors.Default;
            this.cboRegCSAuxiliaryOutput2.Name = "cboRegCSAuxiliaryOutput2";
            this.cboRegCSAuxiliaryOutput2.RowSubDividerColor = System.Drawing.Color.DarkGray;
            this.cboRegCSAuxiliaryOutput2.Size = new System.Drawing.Size(155, 22);
            this.cboRegCSAuxiliaryOutput2.TabIndex = 7;
            this.cboRegCSAuxiliaryOutput2.PropBag = resources.GetString("cboRegCSAuxiliaryOutput2.PropBag");
            // 
            // cboRegCSAuxiliaryOutput1
            // 
            this.cboRegCSAuxiliaryOutput1.AccessibleName = "Auxiliary Output 1";
            this.cboRegCSAuxiliaryOutput1.AddItemSeparator = ';';
            this.cboRegCSAuxiliaryOutput1.AllowColMove = false;
            this.cboRegCSAuxiliaryOutput1.AllowSort = false;
            this.cboRegCSAuxiliaryOutput1.AlternatingRows = true;
            this.cboRegCSAuxiliaryOutput1.AutoSize = false;
            this.cboRegCSAuxiliaryOutput1.Caption = "";
            this.cboRegCSAuxiliaryOutput1.CaptionHeight = 17;
            this.cboRegCSAuxiliaryOutput1.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal;
            this.cboRegCSAuxiliaryOutput1.ColumnCaptionHeight = 17;
            this.cboRegCSAuxiliaryOutput1.ColumnFooterHeight = 17;
            this.cboRegCSAuxiliaryOutput1.ColumnHeaders = false;
            this.cboRegCSAuxiliaryOutput1.ComboStyle = C1.Win.C1List.ComboStyleEnum.DropdownList;
            this.cboRegCSAuxiliaryOutput1.ContentHeight = 16;
            this.cboRegCSAuxiliaryOutput1.DataMode = C1.Win.C1List.DataModeEnum.AddItem;
            this.cboRegCSAuxiliaryOutput1.DeadAreaBackColor = System.Drawing.Color.Empty;
            this.cboRegCSAuxiliaryOutput1.DefColWidth = 20;
            this.cboRegCSAuxiliaryOutput1.EditorBackColor = System.Drawing.SystemColors.Window;
            this.cboRegCSAuxiliaryOutput1.EditorFont = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.cboRegCSAuxiliaryOutput1.EditorForeColor = System.Drawing.SystemColors.WindowText;
            this.cboRegCSAuxiliaryOutput1.EditorHeight = 16;
            this.cboRegCSAuxiliaryOutput1.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.cboRegCSAuxiliaryOutput1.Images.Add(((System.Drawing.Image)(resources.GetObject("cboRegCSAuxiliaryOutput1.Images"))));
            this.cboRegCSAuxiliaryOutput1.ItemHeight = 15;
            this.cboRegCSAuxiliaryOutput1.Location = new System.Drawing.Point(130, 163);
            this.cboRegCSAuxiliaryOutput1.MatchEntryTimeout = ((long)(2000));
            this.cboRegCSAuxiliaryOutput1.MaxDropDownItems = ((short)(20));
            this.cboRegCSAuxiliaryOutput1.MaxLength = 32767;
            this.cboRegCSAuxiliaryOutput1.MouseCursor = System.Windows.Forms.Cursors.Default;
            this.cboRegCSAuxiliaryOutput1.Name = "cboRegCSAuxiliaryOutput1";
            this.cboRegCSAuxiliaryOutput1.RowSubDividerColor = System.Drawing.Color.DarkGray;
            this.cboRegCSAuxiliaryOutput1.Size = new System.Drawing.Size(155, 22);
            this.cboRegCSAuxiliaryOutput1.TabIndex = 6;
            this.cboRegCSAuxiliaryOutput1.PropBag = resources.GetString("cboRegCSAuxiliaryOutput1.PropBag");
            // 
            // cboRegCSCompensationType
            // 
            this.cboRegCSCompensationType.AccessibleName = "Compensation Type";
            this.cboRegCSCompensationType.AddItemSeparator = ';';
            this.cboRegCSCompensationType.AllowColMove = false;
            this.cboRegCSCompensationType.AllowSort = false;
            this.cboRegCSCompensationType.AlternatingRows = true;
            this.cboRegCSCompensationType.AutoSize = false;
            this.cboRegCSCompensationType.Caption = "";
            this.cboRegCSCompensationType.CaptionHeight = 17;
            this.cboRegCSCompensationType.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal;
            this.cboRegCSCompensationType.ColumnCaptionHeight = 17;
            this.cboRegCSCompensationType.ColumnFooterHeight = 17;
            this.cboRegCSCompensationType.ColumnHeaders = false;
            this.cboRegCSCompensationType.ComboStyle = C1.Win.C1List.ComboStyleEnum.DropdownList;
            this.cboRegCSCompensationType.ContentHeight = 16;
            this.cboRegCSCompensationType.DataMode = C1.Win.C1List.DataModeEnum.AddItem;
            this.cboRegCSCompensationType.DeadAreaBackColor = System.Drawing.Color.Empty;
            this.cboRegCSCompensationType.DefColWidth = 20;
            this.cboRegCSCompensationType.EditorBackColor = System.Drawing.SystemColors.Window;
            this.cboRegCSCompensationType.EditorFont = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.cboRegCSCompensationType.EditorForeColor = System.Drawing.SystemColors.WindowText;
            this.cboRegCSCompensationType.EditorHeight = 16;
            this.cboRegCSCompensationType.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.cboRegCSCompensationType.Images.Add(((System.Drawing.Image)(resources.GetObject("cboRegCSCompensationType.Images"))));
            this.cboRegCSCompensationType.ItemHeight = 15;
            this.cboRegCSCompensationType.Location = new System.Drawing.Point(130, 82);
            this.cboRegCSCompensationType.MatchEntryTimeout = ((long)(2000));
            this.cboRegCSCompensationType.MaxDropDownItems = ((short)(20));
            this.cboRegCSCompensationType.MaxLength = 32767;
            this.cboRegCSCompensationType.MouseCursor = System.Windows.Forms.Cursors.Default;
            this.cboRegCSCompensationType.Name = "cboRegCSCompensationType";
            this.cboRegCSCompensationType.RowSubDividerColor = System.Drawing.Color.DarkGray;
            this.cboRegCSCompensationType.Size = new System.Drawing.Size(99, 22);
            this.cboRegCSCompensationType.TabIndex = 3;
            this.cboRegCSCompensationType.PropBag = resources.GetString("cboRegCSCompensationType.PropBag");
            // 
            // cboRegCSCalibrationType
            // 
            this.cboRegCSCalibrationType.AccessibleName = "Calibration Type";
            this.cboRegCSCalibrationType.AddItemSeparator = ';';
            this.cboRegCSCalibrationType.AllowColMove = false;
            this.cboRegCSCalibrationType.AllowSort = false;
            this.cboRegCSCalibrationType.AlternatingRows = true;
            this.cboRegCSCalibrationType.AutoSize = false;
            this.cboRegCSCalibrationType.Caption = "";
            this.cboRegCSCalibrationType.CaptionHeight = 17;
            this.cboRegCSCalibrationType.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal;
            this.cboRegCSCalibrationType.ColumnCaptionHeight = 17;
            this.cboRegCSCalibrationType.ColumnFooterHeight = 17;
            this.cboRegCSCalibrationType.ColumnHeaders = false;
            this.cboRegCSCalibrationType.ComboStyle = C1.Win.C1List.ComboStyleEnum.DropdownList;
            this.cboRegCSCalibrationType.ContentHeight = 16;
            this.cboRegCSCalibrationType.DataMode = C1.Win.C1List.DataModeEnum.AddItem;
            this.cboRegCSCalibrationType.DeadAreaBackColor = System.Drawing.Color.Empty;
            this.cboRegCSCalibrationType.DefColWidth = 20;
            this.cboRegCSCalibrationType.EditorBackColor = System.Drawing.SystemColors.Window;
            this.cboRegCSCalibrationType.EditorFont = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.cboRegCSCalibrationType.EditorForeColor = System.Drawing.SystemColors.WindowText;
            this.cboRegCSCalibrationType.EditorHeight = 16;
            this.cboRegCSCalibrationType.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.cboRegCSCalibrationType.Images.Add(((System.Drawing.Image)(resources.GetObject("cboRegCSCalibrationType.Images"))));
            this.cboRegCSCalibrationType.ItemHeight = 15;
            this.cboRegCSCalibrationType.Location = new System.Drawing.Point(130, 54);
            this.cboRegCSCalibrationType.MatchEntryTimeout = ((long)(2000));
            this.cboRegCSCalibrationType.MaxDropDownItems = ((short)(20));
            this.cboRegCSCalibrationType.MaxLength = 32767;
            this.cboRegCSCalibrationType.MouseCursor = System.Windows.Forms.Cursors.Default;
            this.cboRegCSCalibrationType.Name = "cboRegCSCalibrationType";
            this.cboRegCSCalibrationType.RowSubDividerColor = System.Drawing.Color.DarkGray;
            this.cboRegCSCalibrationType.Size = new System.Drawing.Size(103, 22);
            this.cboRegCSCalibrationType.TabIndex = 2;
            this.cboRegCSCalibrationType.PropBag = resources.GetString("cboRegCSCalibrationType.PropBag");
            // 
            // cboRegCSAuxiliaryUnitOfMeasure
            // 
            this.cboRegCSAuxiliaryUnitOfMeasure.AccessibleName = "Auxiliary Unit of Measure";
            this.cboRegCSAuxiliaryUnitOfMeasure.AddItemSeparator = ';';
            this.cboRegCSAuxiliaryUnitOfMeasure.AllowColMove = false;
            this.cboRegCSAuxiliaryUnitOfMeasure.AllowSort = false;
            this.cboRegCSAuxiliaryUnitOfMeasure.AlternatingRows = true;
            this.cboRegCSAuxiliaryUnitOfMeasure.AutoSize = false;
            this.cboRegCSAuxiliaryUnitOfMeasure.Caption = "";
            this.cboRegCSAuxiliaryUnitOfMeasure.CaptionHeight = 17;
            this.cboRegCSAuxiliaryUnitOfMeasure.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal;
            this.cboRegCSAuxiliaryUnitOfMeasure.ColumnCaptionHeight = 17;
            this.cboRegCSAuxiliaryUnitOfMeasure.ColumnFooterHeight = 17;
            this.cboRegCSAuxiliaryUnitOfMeasure.ColumnHeaders = false;
            this.cboRegCSAuxiliaryUnitOfMeasure.ComboStyle = C1.Win.C1List.ComboStyleEnum.DropdownList;
            this.cboRegCSAuxiliaryUnitOfMeasure.ContentHeight = 16;
            this.cboRegCSAuxiliaryUnitOfMeasure.DataMode = C1.Win.C1List.DataModeEnum.AddItem;
            this.cboRegCSAuxiliaryUnitOfMeasure.DeadAreaBackColor = System.Drawing.Color.Empty;
            this.cboRegCSAuxiliaryUnitOfMeasure.DefColWidth = 20;
            this.cboRegCSAuxiliaryUnitOfMeasure.EditorBackColor = System.Drawing.SystemColors.Window;
            this.cboRegCSAuxiliaryUnitOfMeasure.EditorFont = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.cboRegCSAuxiliaryUnitOfMeasure.EditorForeColor = System.Drawing.SystemColors.WindowText;
            this.cboRegCSAuxiliaryUnitOfMeasure.EditorHeight = 16;
            this.cboRegCSAuxiliaryUnitOfMeasure.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.cboRegCSAuxiliaryUnitOfMeasure.Images.Add(((System.Drawing.Image)(resources.GetObject("cboRegCSAuxiliaryUnitOfMeasure.Images"))));
            this.cboRegCSAuxiliaryUnitOfMeasure.ItemHeight = 15;
            this.cboRegCSAuxiliaryUnitOfMeasure.Location = new System.Drawing.Point(131, 62);
            this.cboRegCSAuxiliaryUnitOfMeasure.MatchEntryTimeout = ((long)(2000));
            this.cboRegCSAuxiliaryUnitOfMeasure.MaxDropDownItems = ((short)(20));
            this.cboRegCSAuxiliaryUnitOfMeasure.MaxLength = 32767;
            this.cboRegCSAuxiliaryUnitOfMeasure.MouseCursor = System.Windows.Forms.Cursors.Default;
            this.cboRegCSAuxiliaryUnitOfMeasure.Name = "cboRegCSAuxiliaryUnitOfMeasure";
            this.cboRegCSAuxiliaryUnitOfMeasure.RowSubDividerColor = System.Drawing.Color.DarkGray;
            this.cboRegCSAuxiliaryUnitOfMeasure.Size = new System.Drawing.Size(81, 22);
            this.cboRegCSAuxiliaryUnitOfMeasure.TabIndex = 4;
            this.cboRegCSAuxiliaryUnitOfMeasure.PropBag = resources.GetString("cboRegCSAuxiliaryUnitOfMeasure.PropBag");
            // 
            // pnlRegCS2
            // 
            this.pnlRegCS2.Controls.Add(this.cboRegCSAuxiliaryUnitOfMeasure);
            this.pnlRegCS2.Controls.Add(this.cboRegCSUnitOfMeasure);
            this.pnlRegCS2.Controls.Add(this.txtRegCSFlowRate2);
            this.pnlRegCS2.Controls.Add(this.btnRegCSSendProverQuantity);
            this.pnlRegCS2.Controls.Add(this.lblRegCSUnitOfMeasure);
            this.pnlRegCS2.Controls.Add(this.lblRegCSFlowRate2);
            this.pnlRegCS2.Controls.Add(this.gbxRegCSLinearization);
            this.pnlRegCS2.Controls.Add(this.lblRegCSNetQuantity);
            this.pnlRegCS2.Controls.Add(this.lblRegCSTemperature);
            this.pnlRegCS2.Controls.Add(this.lblRegCSGrossQuantity);
            this.pnlRegCS2.Controls.Add(this.lblRegCSPulsePerUnit);
            this.pnlRegCS2.Controls.Add(this.txtRegCSGrossQuantity);
            this.pnlRegCS2.Controls.Add(this.txtRegCSTemperature);
            this.pnlRegCS2.Controls.Add(this.lblRegCSAuxiliaryUnitOfMeasure);
            this.pnlRegCS2.Controls.Add(this.txtRegCSNetQuantity);
            this.pnlRegCS2.Controls.Add(this.lblRegCSAuxiliaryQuanitity);
            this.pnlRegCS2.Controls.Add(this.lblRegCSAuxiliaryMultiplier);
            this.pnlRegCS2.Controls.Add(this.lblRegCSProverQuantity);
            this.pnlRegCS2.Controls.Add(this.txtRegCSAuxiliaryMultiplier);
            this.pnlRegCS2.Controls.Add(this.txtRegCSAuxiliaryQuantity);
            this.pnlRegCS2.Controls.Add(this.txtRegCSPulsePerUnit);
            this.pnlRegCS2.Controls.Add(this.txtRegCSProverQuantity);
            this.pnlRegCS2.Location = new System.Drawing.Point(294, 3);
            this.pnlRegCS2.Name = "pnlRegCS2";
            this.pnlRegCS2.Size = new System.Drawing.Size(468, 397);
            this.pnlRegCS2.TabIndex = 2;
            // 
            // cboRegCSUnitOfMeasure
            // 
            this.cboRegCSUnitOfMeasure.AccessibleName = "Unit of Measure";
            this.cboRegCSUnitOfMeasure.AddItemSeparator = ';';
            this.cboRegCSUnitOfMeasure.AllowColMove = false;
            this.cboRegCSUnitOfMeasure.AllowSort = false;
            this.cboRegCSUnitOfMeasure.AlternatingRows = true;
            this.cboRegCSUnitOfMeasure.AutoSize = false;
            this.cboRegCSUnitOfMeasure.Caption = "";
            this.cboRegCSUnitOfMeasure.CaptionHeight = 17;
            this.cboRegCSUnitOfMeasure.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal;
            this.cboRegCSUnitOfMeasure.ColumnCaptionHeight = 17;
            this.cboRegCSUnitOfMeasure.ColumnFooterHeight = 17;
            this.cboRegCSUnitOfMeasure.ColumnHeaders = false;
            this.cboRegCSUnitOfMeasure.ComboStyle = C1.Win.C1List.ComboStyleEnum.DropdownList;
            this.cboRegCSUnitOfMeasure.ContentHeight = 15;
            this.cboRegCSUnitOfMeasure.DataMode = C1.Win.C1List.DataModeEnum.AddItem;
            this.cboRegCSUnitOfMeasure.DeadAreaBackColor = System.Drawing.Color.Empty;
            this.cboRegCSUnitOfMeasure.DefColWidth = 20;
            this.cboRegCSUnitOfMeasure.EditorBackColor = System.Drawing.SystemColors.Window;
            this.cboRegCSUnitOfMeasure.EditorFont = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.cboRegCSUnitOfMeasure.EditorForeColor = System.Drawing.SystemColors.WindowText;
            this.cboRegCSUnitOfMeasure.EditorHeight = 15;
            this.cboRegCSUnitOfMeasure.ExtendRightColumn = true;
            this.cboRegCSUnitOfMeasure.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.cboRegCSUnitOfMeasure.Images.Add(((System.Drawing.Image)(resources.GetObject("cboRegCSUnitOfMeasure.Images"))));
            this.cboRegCSUnitOfMeasure.ItemHeight = 15;
            this.cboRegCSUnitOfMeasure.Location = new System.Drawing.Point(353, 88);
            this.cboRegCSUnitOfMeasure.MatchEntryTimeout = ((long)(2000));
            this.cboRegCSUnitOfMeasure.MaxDropDownItems = ((short)(20));
            this.cboRegCSUnitOfMeasure.MaxLength = 32767;
            this.cboRegCSUnitOfMeasure.MouseCursor = System.Windows.Forms.Cursors.Default;
            this.cboRegCSUnitOfMeasure.Name = "cboRegCSUnitOfMeasure";
            this.cboRegCSUnitOfMeasure.RowSubDividerColor = System.Drawing.Color.DarkGray;
            this.cboRegCSUnitOfMeasure.Size = new System.Drawing.Size(109, 21);
            this.cboRegCSUnitOfMeasure.TabIndex = 6;
            this.cboRegCSUnitOfMeasure.PropBag = resources.GetString("cboRegCSUnitOfMeasure.PropBag");
            // 
            // txtRegCSFlowRate2
            // 
            this.txtRegCSFlowRate2.AccessibleName = "Flow Rate (GPM)";
            this.txtRegCSFlowRate2.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtRegCSFlowRate2.Location = new System.Drawing.Point(353, 115);
            this.txtRegCSFlowRate2.MaxLength = 6;
            this.txtRegCSFlowRate2.Name = "txtRegCSFlowRate2";
            this.txtRegCSFlowRate2.ReadOnly = true;
            this.txtRegCSFlowRate2.Size = new System.Drawing.Size(45, 20);
            this.txtRegCSFlowRate2.TabIndex = 7;
            this.txtRegCSFlowRate2.TabStop = false;
            // 
            // btnRegCSSendProverQuantity
            // 
            this.btnRegCSSendProverQuantity.AccessibleName = "Prover Quantity";
            this.btnRegCSSendProverQuantity.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.btnRegCSSendProverQuantity.Location = new System.Drawing.Point(246, 164);
            this.btnRegCSSendProverQuantity.Name = "btnRegCSSendProverQuantity";
            this.btnRegCSSendProverQuantity.Size = new System.Drawing.Size(75, 23);
            this.btnRegCSSendProverQuantity.TabIndex = 10;
            this.btnRegCSSendProverQuantity.Text = "Change";
            this.btnRegCSSendProverQuantity.UseVisualStyleBackColor = true;
            this.btnRegCSSendProverQuantity.Click += new System.EventHandler(this.btnRegCSSendProverQuantity_Click);
            // 
            // lblRegCSUnitOfMeasure
            // 
            this.lblRegCSUnitOfMeasure.AutoSize = true;
            this.lblRegCSUnitOfMeasure.Location = new System.Drawing.Point(267, 93);
            this.lblRegCSUnitOfMeasure.Name = "lblRegCSUnitOfMeasure";
            this.lblRegCSUnitOfMeasure.Size = new System.Drawing.Size(85, 13);
            this.lblRegCSUnitOfMeasure.TabIndex = 120;
            this.lblRegCSUnitOfMeasure.Text = "Unit of Measure:";
            // 
            // lblRegCSFlowRate2
            // 
            this.lblRegCSFlowRate2.AutoSize = true;
            this.lblRegCSFlowRate2.Location = new System.Drawing.Point(261, 118);
            this.lblRegCSFlowRate2.Name = "lblRegCSFlowRate2";
            this.lblRegCSFlowRate2.Size = new System.Drawing.Size(91, 13);
            this.lblRegCSFlowRate2.TabIndex = 175;
            this.lblRegCSFlowRate2.Text = "Flow Rate (GPM):";
            // 
            // lblRegCSNetQuantity
            // 
            this.lblRegCSNetQuantity.AutoSize = true;
            this.lblRegCSNetQuantity.Location = new System.Drawing.Point(283, 39);
            this.lblRegCSNetQuantity.Name = "lblRegCSNetQuantity";
            this.lblRegCSNetQuantity.Size = new System.Drawing.Size(69, 13);
            this.lblRegCSNetQuantity.TabIndex = 121;
            this.lblRegCSNetQuantity.Text = "Net Quantity:";
            // 
            // lblRegCSTemperature
            // 
            this.lblRegCSTemperature.AutoSize = true;
            this.lblRegCSTemperature.Location = new System.Drawing.Point(243, 65);
            this.lblRegCSTemperature.Name = "lblRegCSTemperature";
            this.lblRegCSTemperature.Size = new System.Drawing.Size(109, 13);
            this.lblRegCSTemperature.TabIndex = 122;
            this.lblRegCSTemperature.Text = "Temperature (Deg C):";
            // 
            // lblRegCSGrossQuantity
            // 
            this.lblRegCSGrossQuantity.AutoSize = true;
            this.lblRegCSGrossQuantity.Location = new System.Drawing.Point(273, 13);
            this.lblRegCSGrossQuantity.Name = "lblRegCSGrossQuantity";
            this.lblRegCSGrossQuantity.Size = new System.Drawing.Size(79, 13);
            this.lblRegCSGrossQuantity.TabIndex = 124;
            this.lblRegCSGrossQuantity.Text = "Gross Quantity:";
            // 
            // txtRegCSGrossQuantity
            // 
            this.txtRegCSGrossQuantity.AccessibleName = "Gross Quantity";
            this.txtRegCSGrossQuantity.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtRegCSGrossQuantity.Location = new System.Drawing.Point(353, 9);
            this.txtRegCSGrossQuantity.MaxLength = 6;
            this.txtRegCSGrossQuantity.Name = "txtRegCSGrossQuantity";
            this.txtRegCSGrossQuantity.ReadOnly = true;
            this.txtRegCSGrossQuantity.Size = new System.Drawing.Size(109, 20);
            this.txtRegCSGrossQuantity.TabIndex = 1;
            this.txtRegCSGrossQuantity.TabStop = false;
            // 
            // txtRegCSTemperature
            // 
            this.txtRegCSTemperature.AccessibleName = "Temperature (Deg C)";
            this.txtRegCSTemperature.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtRegCSTemperature.Location = new System.Drawing.Point(353, 62);
            this.txtRegCSTemperature.MaxLength = 6;
            this.txtRegCSTemperature.Name = "txtRegCSTemperature";
            this.txtRegCSTemperature.ReadOnly = true;
            this.txtRegCSTemperature.Size = new System.Drawing.Size(45, 20);
            this.txtRegCSTemperature.TabIndex = 5;
            this.txtRegCSTemperature.TabStop = false;
            // 
            // txtRegCSNetQuantity
            // 
            this.txtRegCSNetQuantity.AccessibleName = "Net Quantity";
            this.txtRegCSNetQuantity.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtRegCSNetQuantity.Location = new System.Drawing.Point(353, 36);
            this.txtRegCSNetQuantity.MaxLength = 6;
            this.txtRegCSNetQuantity.Name = "txtRegCSNetQuantity";
            this.txtRegCSNetQuantity.ReadOnly = true;
            this.txtRegCSNetQuantity.Size = new System.Drawing.Size(109, 20);
            this.txtRegCSNetQuantity.TabIndex = 3;
            this.txtRegCSNetQuantity.TabStop = false;
            // 
            // cboRegCSCalibrationNumber
            // 
            this.cboRegCSCalibrationNumber.AccessibleName = "Calibration Number";
            this.cboRegCSCalibrationNumber.AddItemSeparator = ';';
            this.cboRegCSCalibrationNumber.AllowColMove = false;
            this.cboRegCSCalibrationNumber.AllowSort = false;
            this.cboRegCSCalibrationNumber.AlternatingRows = true;
            this.cboRegCSCalibrationNumber.Caption = "";
            this.cboRegCSCalibrationNumber.CaptionHeight = 17;
            this.cboRegCSCalibrationNumber.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal;
            this.cboRegCSCalibrationNumber.ColumnCaptionHeight = 17;
            this.cboRegCSCalibrationNumber.ColumnFooterHeight = 17;
            this.cboRegCSCalibrationNumber.ColumnHeaders = false;
            this.cboRegCSCalibrationNumber.ComboStyle = C1.Win.C1List.ComboStyleEnum.DropdownList;
            this.cboRegCSCalibrationNumber.ContentHeight = 15;
            this.cboRegCSCalibrationNumber.DataMode = C1.Win.C1List.DataModeEnum.AddItem;
            this.cboRegCSCalibrationNumber.DeadAreaBackColor = System.Drawing.Color.Empty;
            this.cboRegCSCalibrationNumber.DefColWidth = 20;
            this.cboRegCSCalibrationNumber.EditorBackColor = System.Drawing.SystemColors.Window;
            this.cboRegCSCalibrationNumber.EditorFont = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.cboRegCSCalibrationNumber.EditorForeColor = System.Drawing.SystemColors.WindowText;
            this.cboRegCSCalibrationNumber.EditorHeight = 15;
            this.cboRegCSCalibrationNumber.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.cboRegCSCalibrationNumber.Images.Add(((System.Drawing.Image)(resources.GetObject("cboRegCSCalibrationNumber.Images"))));
            this.cboRegCSCalibrationNumber.ItemHeight = 15;
            this.cboRegCSCalibrationNumber.Location = new System.Drawing.Point(130, 12);
            this.cboRegCSCalibrationNumber.MatchEntryTimeout = ((long)(2000));
            this.cboRegCSCalibrationNumber.MaxDropDownItems = ((short)(16));
            this.cboRegCSCalibrationNumber.MaxLength = 32767;
            this.cboRegCSCalibrationNumber.MouseCursor = System.Windows.Forms.Cursors.Default;
            this.cboRegCSCalibrationNumber.Name = "cboRegCSCalibrationNumber";
            this.cboRegCSCalibrationNumber.RowSubDividerColor = System.Drawing.Color.DarkGray;
            this.cboRegCSCalibrationNumber.Size = new System.Drawing.Size(45, 21);
            this.cboRegCSCalibrationNumber.TabIndex = 0;
            this.cboRegCSCalibrationNumber.SelChange += new System.ComponentModel.CancelEventHandler(this.cboRegCSCalibrationNumber_SelChange);
            this.cboRegCSCalibrationNumber.BeforeOpen += new System.ComponentModel.CancelEventHandler(this.cboRegCSCalibrationNumber_BeforeOpen);
            this.cboRegCSCalibrationNumber.PropBag = resources.GetString("cboRegCSCalibrationNumber.PropBag");
            // 
            // btnRegCSApply
            // 
            this.btnRegCSApply.Location = new System.Drawing.Point(681, 417);
            this.btnRegCSApply.Name = "btnRegCSApply";
            this.btnRegCSApply.Size = new System.Drawing.Size(81, 23);
            this.btnRegCSApply.TabIndex = 117;
            this.btnRegCSApply.Text = "Apply To LCR";
            this.btnRegCSApply.UseVisualStyleBackColor = true;
            this.btnRegCSApply.Click += new System.EventHandler(this.btnRegCSApply_Click);
            // 
            // uclCalibrationSetup
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.Controls.Add(this.btnRegCSApply);
            this.Controls.Add(this.lblRegCSCalibrationNumber);
            this.Controls.Add(this.cboRegCSCalibrationNumber);
            this.Controls.Add(this.pnlRegCS2);
            this.Controls.Add(this.pnlRegCS1);
            this.Controls.Add(this.btnRegCSClear);
            this.Controls.Add(this.btnRegCSBeginCalibration);
            this.Controls.Add(this.btnRegCSEndCalibration);
            this.Name = "uclCalibrationSetup";
            this.Size = new System.Drawing.Size(769, 443);
            this.gbxRegCSLinearization.ResumeLayout(false);
            this.gbxRegCSLinearization.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.cboRegCSPointNumber)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.cboRegCSLinearizationMode)).EndInit();
            this.pnlRegCS1.ResumeLayout(false);
            this.pnlRegCS1.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.cboRegCSAuxiliaryOutput2)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.cboRegCSAuxiliaryOutput1)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.cboRegCSCompensationType)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.cboRegCSCalibrationType)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.cboRegCSAuxiliaryUnitOfMeasure)).EndInit();
            this.pnlRegCS2.ResumeLayout(false);
            this.pnlRegCS2.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.cboRegCSUnitOfMeasure)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.cboRegCSCalibrationNumber)).EndInit();
            this.ResumeLayout(false);
            this.PerformLayout();

        }

        #endregion

        private System.Windows.Forms.TextBox txtRegCSGrossTotalizer;
        private System.Windows.Forms.TextBox txtRegCSNetTotalizer;
        private System.Windows.Forms.TextBox txtRegCSPercentError;
        private System.Windows.Forms.TextBox txtRegCSLinearProverQuantity;
        private System.Windows.Forms.TextBox txtRegCSFlowRate;
        private System.Windows.Forms.TextBox txtRegCSProverQuantity;
        private System.Windows.Forms.TextBox txtRegCSPulsePerUnit;
        private System.Windows.Forms.TextBox txtRegCSAuxiliaryQuantity;
        private System.Windows.Forms.TextBox txtRegCSAuxiliaryMultiplier;
        private System.Windows.Forms.TextBox txtRegCSS1Close;
        private System.Windows.Forms.TextBox txtRegCSBaseTemperature;
        private System.Windows.Forms.TextBox txtRegCSCompensationParameter;
        private System.Windows.Forms.TextBox txtRegCSCalibrationName;
        private System.Windows.Forms.Label lblRegCSPointNumber;
        private System.Windows.Forms.Label lblRegCSFlowRate;
        private System.Windows.Forms.Label lblRegCSPercentError;
        private System.Windows.Forms.Label lblRegCSLinearProverQuantity;
        private System.Windows.Forms.Label lblRegCSAuxiliaryMultiplier;
        private System.Windows.Forms.Label lblRegCSAuxiliaryQuanitity;
        private System.Windows.Forms.Label lblRegCSAuxiliaryUnitOfMeasure;
        private System.Windows.Forms.Label lblRegCSCalibrationName;
        private System.Windows.Forms.Label lblRegCSCalibrationType;
        private System.Windows.Forms.Label lblRegCSLinearizationMode;
        private System.Windows.Forms.Label lblRegCSPulsePerUnit;
        private System.Windows.Forms.Label lblRegCSProverQuantity;
        private System.Windows.Forms.Label lblRegCSS1Close;
        private System.Windows.Forms.Label lblRegCSNetTotalizer;
        private System.Windows.Forms.Label lblRegCSGrossTotalizer;
        private System.Windows.Forms.Label lblRegCSCompensationType;
        private System.Windows.Forms.Label lblRegCSCompensationParameter;
        private System.Windows.Forms.Label lblRegCSBaseTemperature;
        private System.Windows.Forms.Label lblRegCSCalibrationCode;
        private System.Windows.Forms.TextBox txtRegCSCalibrationCode;
        private System.Windows.Forms.Label lblRegCSCalibrationNumber;
        private System.Windows.Forms.Label lblRegCSAuxiliaryOutput1;
        private System.Windows.Forms.Label lblRegCSAuxiliaryOutput2;
        private System.Windows.Forms.Button btnRegCSBeginCalibration;
        private System.Windows.Forms.Button btnRegCSEndCalibration;
        private System.Windows.Forms.GroupBox gbxRegCSLinearization;
        private System.Windows.Forms.Button btnRegCSClear;
        public System.Windows.Forms.Panel pnlRegCS1;
        public System.Windows.Forms.Panel pnlRegCS2;
        private C1.Win.C1List.C1Combo cboRegCSCalibrationNumber;
        private C1.Win.C1List.C1Combo cboRegCSAuxiliaryUnitOfMeasure;
        private C1.Win.C1List.C1Combo cboRegCSAuxiliaryOutput2;
        private C1.Win.C1List.C1Combo cboRegCSAuxiliaryOutput1;
        private C1.Win.C1List.C1Combo cboRegCSCompensationType;
        private C1.Win.C1List.C1Combo cboRegCSCalibrationType;
        private C1.Win.C1List.C1Combo cboRegCSPointNumber;
        private C1.Win.C1List.C1Combo cboRegCSLinearizationMode;
        private System.Windows.Forms.ToolTip ttpCalibrationSetup;
        private System.Windows.Forms.Button btnRegCSSendProverQuantity;
        private System.Windows.Forms.Button btnRegCSSendLinearProverQuantity;
        private C1.Win.C1List.C1Combo cboRegCSUnitOfMeasure;
        private System.Windows.Forms.TextBox txtRegCSFlowRate2;
        private System.Windows.Forms.Label lblRegCSUnitOfMeasure;
        private System.Windows.Forms.Label lblRegCSFlowRate2;
        private System.Windows.Forms.Label lblRegCSNetQuantity;
        private System.Windows.Forms.Label lblRegCSTemperature;
        private System.Windows.Forms.Label lblRegCSGrossQuantity;
        private System.Windows.Forms.TextBox txtRegCSGrossQuantity;
        private System.Windows.Forms.TextBox txtRegCSTemperature;
        private System.Windows.Forms.TextBox txtRegCSNetQuantity;
        private System.Windows.Forms.Label lblRegCSFlowRateToggle;
        private System.Windows.Forms.TextBox txtRegCSAux1FlowRateToggle;
        private System.Windows.Forms.Button btnRegCSApply;
        private System.Windows.Forms.Label lblRegCSAux2FlowRateToggle;
        private System.Windows.Forms.TextBox txtRegCSAux2FlowRateToggle;
    }
}
