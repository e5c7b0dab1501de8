namespace EZCommand {
    using System;
    using System.Collections.Generic;
    using System.Windows.Forms;
    using nl = NLog;
    using st = System.Timers;
    using System.Drawing;
    using c1 = C1.Win.C1List;
    using System.ComponentModel;

    partial class frmMain
    {
		private void InitializeComponent()
        {
            System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(frmMain));
            this.sbrMain = new System.Windows.Forms.StatusStrip();
            this.sllStatus = new System.Windows.Forms.ToolStripStatusLabel();
            this.sllConfigurationFile = new System.Windows.Forms.ToolStripStatusLabel();
            this.sllTime = new System.Windows.Forms.ToolStripStatusLabel();
            this.ofdMain = new System.Windows.Forms.OpenFileDialog();
            this.tabMain = new System.Windows.Forms.TabControl();
            this.tbpRegistration = new System.Windows.Forms.TabPage();
            this.tabRegistration = new System.Windows.Forms.TabControl();
            this.tbpPresetAndDelivery = new System.Windows.Forms.TabPage();
            this.uclPresetAndDelivery1 = new EZCommand.uclPresetAndDelivery();
            this.tbpGeneralSetup = new System.Windows.Forms.TabPage();
            this.uclGeneralSetup1 = new EZCommand.uclGeneralSetup();
            this.tbpSystemSetup = new System.Windows.Forms.TabPage();
            this.uclSystemSetup1 = new EZCommand.uclSystemSetup();
            this.tbpCalibrationSetup = new System.Windows.Forms.TabPage();
            this.uclCalibrationSetup1 = new EZCommand.uclCalibrationSetup();
            this.tbpDiagnostics = new System.Windows.Forms.TabPage();
            this.uclDiagnostics1 = new EZCommand.uclDiagnostics();
            this.tbpSecurity = new System.Windows.Forms.TabPage();
            this.uclSecurity1 = new EZCommand.uclSecurity();
            this.tbpDeliveryDisplay = new System.Windows.Forms.TabPage();
            this.uclDeliveryDisplay1 = new EZCommand.uclDeliveryDisplay();
            this.tbpTicket = new System.Windows.Forms.TabPage();
            this.uclTicket1 = new EZCommand.uclTicket();
            this.tbpPOSSettings = new System.Windows.Forms.TabPage();
            this.tabPOSSettings = new System.Windows.Forms.TabControl();
            this.tbpAllProductSettings = new System.Windows.Forms.TabPage();
            this.uclPOSAllProductSettings1 = new EZCommand.uclPOSAllProductSettings();
            this.tbpProductSetup = new System.Windows.Forms.TabPage();
            this.uclPOSCashDiscount1 = new EZCommand.uclPOSCashDiscount();
            this.uclPOSTax1 = new EZCommand.uclPOSTax();
            this.uclPOSVolumeDiscount1 = new EZCommand.uclPOSVolumeDiscount();
            this.tbpTax = new System.Windows.Forms.TabPage();
            this.tbpVolumeDiscount = new System.Windows.Forms.TabPage();
            this.tbpCashDiscount = new System.Windows.Forms.TabPage();
            this.tbpMiscellaneousCharges = new System.Windows.Forms.TabPage();
            this.tbpPriceUpdate = new System.Windows.Forms.TabPage();
            this.uclPOSPriceUpdate1 = new EZCommand.uclPOSPriceUpdate();
            this.uclPOSMiscellaneousCharges1 = new EZCommand.uclPOSMiscellaneousCharges(this.uclPOSTax1);
            this.uclPOSProductSetupDetail1 = new EZCommand.uclPOSProductSetupDetail(this.uclCalibrationSetup1, this.uclPOSCashDiscount1, this.uclPOSTax1, this.uclPOSVolumeDiscount1);
            this.tbpFlashSoftware = new System.Windows.Forms.TabPage();
            this.tabFlashSoftware = new System.Windows.Forms.TabControl();
            this.tbpFlashLCRPlusPlus = new System.Windows.Forms.TabPage();
            this.uclLCRLoader1 = new NewLoader.uclNewLoader();
            this.tbpFlashLCR = new System.Windows.Forms.TabPage();
            this.uclOldLoader1 = new OldLoader.uclOldLoader();
            this.tbpFlashLCR600 = new System.Windows.Forms.TabPage();
            this.uclNewLoader1 = new NewLoader.uclNewLoader();
            this.mnuMain = new System.Windows.Forms.MenuStrip();
            this.mimFile = new System.Windows.Forms.ToolStripMenuItem();
            this.mimFileNew = new System.Windows.Forms.ToolStripMenuItem();
            this.mimFileOpen = new System.Windows.Forms.ToolStripMenuItem();
            this.closeCurrentConfigurationToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.toolStripSeparator2 = new System.Windows.Forms.ToolStripSeparator();
            this.mimFileSave = new System.Windows.Forms.ToolStripMenuItem();
            this.savePOSConfigurationToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.mimFileSaveAs = new System.Windows.Forms.ToolStripMenuItem();
            this.toolStripSeparator3 = new System.Windows.Forms.ToolStripSeparator();
            this.toolStripSeparator4 = new System.Windows.Forms.ToolStripSeparator();
            this.mimFileUpdateLCRAll = new System.Windows.Forms.ToolStripMenuItem();
            this.mimFileUpdateLCRPOS = new System.Windows.Forms.ToolStripMenuItem();
            this.mimFileDisconnectLCR = new System.Windows.Forms.ToolStripMenuItem();
            this.toolStripMenuItem1 = new System.Windows.Forms.ToolStripSeparator();
            this.mimFileExit = new System.Windows.Forms.ToolStripMenuItem();
            this.mimEdit = new System.Windows.Forms.ToolStripMenuItem();
            this.mimEditUndo = new System.Windows.Forms.ToolStripMenuItem();
            this.toolStripSeparator5 = new System.Windows.Forms.ToolStripSeparator();
            this.mimEditCut = new System.Windows.Forms.ToolStripMenuItem();
            this.mimEditCopy = new System.Windows.Forms.ToolStripMenuItem();
            this.mimEditPaste = new System.Windows.Forms.ToolStripMenuItem();
            this.toolStripSeparator6 = new System.Windows.Forms.ToolStripSeparator();
            this.mimEditSelectAll = new System.Windows.Forms.ToolStripMenuItem();
            this.mimTools = new System.Windows.Forms.ToolStripMenuItem();
            this.mimToolsRefreshEnabled = new System.Windows.Forms.ToolStripMenuItem();
            this.mimToolsCustomize = new System.Windows.Forms.ToolStripMenuItem();
            this.mimToolsOptions = new System.Windows.Forms.ToolStripMenuItem();
            this.mimToolsConfigureCommPort = new System.Windows.Forms.ToolStripMenuItem();
            this.mimHelp = new System.Windows.Forms.ToolStripMenuItem();
            this.mimHelpContents = new System.Windows.Forms.ToolStripMenuItem();
            this.mimHelpIndex = new System.Windows.Forms.ToolStripMenuItem();
            this.mimHelpSearch = new System.Windows.Forms.ToolStripMenuItem();
            this.toolStripSeparator7 = new System.Windows.Forms.ToolStripSeparator();
            this.mimHelpAbout = new System.Windows.Forms.ToolStripMenuItem();
            this.tbrMain = new System.Windows.Forms.ToolStrip();
            this.tsbNew = new System.Windows.Forms.ToolStripButton();
            this.tsbOpen = new System.Windows.Forms.ToolStripButton();
            this.tsbSave = new System.Windows.Forms.ToolStripButton();
            this.toolStripSeparator = new System.Windows.Forms.ToolStripSeparator();
            this.tsbCut = new System.Windows.Forms.ToolStripButton();
            this.tsbCopy = new System.Windows.Forms.ToolStripButton();
            this.tsbPaste = new System.Windows.Forms.ToolStripButton();
            this.toolStripSeparator1 = new System.Windows.Forms.ToolStripSeparator();
            this.tsbRefreshEnable = new System.Windows.Forms.ToolStripButton();
            this.tsbConfigureCommPort = new System.Windows.Forms.ToolStripButton();
            this.toolStripSeparator8 = new System.Windows.Forms.ToolStripSeparator();
            this.tsbHelp = new System.Windows.Forms.ToolStripButton();
            this.mnuContext = new System.Windows.Forms.MenuStrip();
            this.pnlBanner = new System.Windows.Forms.Panel();
            this.gbxStatus = new System.Windows.Forms.GroupBox();
            this.lblStatus = new System.Windows.Forms.TextBox();
            this.pbxLCRSwitch = new System.Windows.Forms.PictureBox();
            this.gbxCommandIssue = new System.Windows.Forms.GroupBox();
            this.btnRun = new System.Windows.Forms.Button();
            this.btnStop = new System.Windows.Forms.Button();
            this.btnSPrint = new System.Windows.Forms.Button();
            this.btnPrint = new System.Windows.Forms.Button();
            this.gbxLCRConnect = new System.Windows.Forms.GroupBox();
            this.btnSearch = new System.Windows.Forms.Button();
            this.btnLCRConnect = new System.Windows.Forms.Button();
            this.lblNodeTo = new System.Windows.Forms.Label();
            this.txtLCRNodeTo = new System.Windows.Forms.TextBox();
            this.txtLCRNodeFrom = new System.Windows.Forms.TextBox();
            this.txtLCRNode = new System.Windows.Forms.TextBox();
            this.lblFindLCRNode = new System.Windows.Forms.Label();
            this.lblConnectToLCRNode = new System.Windows.Forms.Label();
            this.CNetHelpProvider = new System.Windows.Forms.HelpProvider();
            this.sbrMain.SuspendLayout();
            this.tabMain.SuspendLayout();
            this.tbpRegistration.SuspendLayout();
            this.tabRegistration.SuspendLayout();
            this.tbpPresetAndDelivery.SuspendLayout();
            this.tbpGeneralSetup.SuspendLayout();
            this.tbpSystemSetup.SuspendLayout();
            this.tbpCalibrationSetup.SuspendLayout();
            this.tbpDiagnostics.SuspendLayout();
            this.tbpSecurity.SuspendLayout();
            this.tbpDeliveryDisplay.SuspendLayout();
            this.tbpTicket.SuspendLayout();
            this.tbpPOSSettings.SuspendLayout();
            this.tabPOSSettings.SuspendLayout();
            this.tbpAllProductSettings.SuspendLayout();
            this.tbpProductSetup.SuspendLayout();
            this.tbpTax.SuspendLayout();
            this.tbpVolumeDiscount.SuspendLayout();
            this.tbpCashDiscount.SuspendLayout();
            this.tbpMiscellaneousCharges.SuspendLayout();
            this.tbpPriceUpdate.SuspendLayout();
            this.tbpFlashSoftware.SuspendLayout();
            this.tabFlashSoftware.SuspendLayout();
            this.tbpFlashLCRPlusPlus.SuspendLayout();
            this.tbpFlashLCR.SuspendLayout();
            this.tbpFlashLCR600.SuspendLayout();
            this.mnuMain.SuspendLayout();
            this.tbrMain.SuspendLayout();
            this.pnlBanner.SuspendLayout();
            this.gbxStatus.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.pbxLCRSwitch)).BeginInit();
            this.gbxCommandIssue.SuspendLayout();
            this.gbxLCRConnect.SuspendLayout();
            this.SuspendLayout();
            // 
            // sbrMain
            // 
            this.CNetHelpProvider.SetHelpKeyword(this.sbrMain, "EZCommand_Form_frmMain.htm#frmMain_sbrMain");
            this.CNetHelpProvider.SetHelpNavigator(this.sbrMain, System.Windows.Forms.HelpNavigator.Topic);
            this.sbrMain.Items.AddRange(new System.Windows.Forms.ToolStripItem[] {
            this.sllStatus,
            this.sllConfigurationFile,
            this.sllTime});
            this.sbrMain.Location = new System.Drawing.Point(0, 673);
            this.sbrMain.Name = "sbrMain";
            this.CNetHelpProvider.SetShowHelp(this.sbrMain, true);
            this.sbrMain.Size = new System.Drawing.Size(822, 22);
            this.sbrMain.TabIndex = 0;
            // 
            // sllStatus
            // 
            this.sllStatus.Font = new System.Drawing.Font("Tahoma", 10F, System.Drawing.FontStyle.Bold);
            this.sllStatus.ForeColor = System.Drawing.Color.Black;
            this.sllStatus.Name = "sllStatus";
            this.sllStatus.Size = new System.Drawing.Size(269, 17);
            this.sllStatus.Spring = true;
            this.sllStatus.Text = "No LCR Connected";
            // 
            // sllConfigurationFile
            // 
            this.sllConfigurationFile.Font = new System.Drawing.Font("Tahoma", 10F, System.Drawing.FontStyle.Bold);
            this.sllConfigurationFile.Name = "sllConfigurationFile";
            this.sllConfigurationFile.Size = new System.Drawing.Size(269, 17);
            this.sllConfigurationFile.Spring = true;
            this.sllConfigurationFile.Text = "No Configuration File";
            // 
            // sllTime
            // 
            this.sllTime.Font = new System.Drawing.Font("Tahoma", 10F);
            this.sllTime.Name = "sllTime";
            this.sllTime.Size = new System.Drawing.Size(269, 17);
            this.sllTime.Spring = true;
            this.sllTime.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
            // 
            // tabMain
            // 
            this.tabMain.Controls.Add(this.tbpRegistration);
            this.tabMain.Controls.Add(this.tbpPOSSettings);
            this.tabMain.Controls.Add(this.tbpFlashSoftware);
            this.tabMain.Dock = System.Windows.Forms.DockStyle.Fill;
            this.CNetHelpProvider.SetHelpKeyword(this.tabMain, "EZCommand_Form_frmMain.htm#frmMain_tabMain");
            this.CNetHelpProvider.SetHelpNavigator(this.tabMain, System.Windows.Forms.HelpNavigator.Topic);
            this.tabMain.HotTrack = true;
            this.tabMain.Location = new System.Drawing.Point(0, 120);
            this.tabMain.Name = "tabMain";
            this.tabMain.SelectedIndex = 0;
            this.CNetHelpProvider.SetShowHelp(this.tabMain, true);
            this.tabMain.Size = new System.Drawing.Size(822, 553);
            this.tabMain.TabIndex = 2;
            // 
            // tbpRegistration
            // 
            this.tbpRegistration.Controls.Add(this.tabRegistration);
            this.CNetHelpProvider.SetHelpKeyword(this.tbpRegistration, "EZCommand_Form_frmMain.htm#frmMain_tbpRegistration_0");
            this.CNetHelpProvider.SetHelpNavigator(this.tbpRegistration, System.Windows.Forms.HelpNavigator.Topic);
            this.tbpRegistration.Location = new System.Drawing.Point(4, 22);
            this.tbpRegistration.Name = TAB_MAIN_REGISTRATION;
            this.tbpRegistration.Padding = new System.Windows.Forms.Padding(3);
            this.CNetHelpProvider.SetShowHelp(this.tbpRegistration, true);
            this.tbpRegistration.Size = new System.Drawing.Size(814, 527);
            this.tbpRegistration.TabIndex = 0;
            this.tbpRegistration.Text = "Registration";
            this.tbpRegistration.UseVisualStyleBackColor = true;
            // 
            // tabRegistration
            // 
            this.tabRegistration.Controls.Add(this.tbpPresetAndDelivery);
            this.tabRegistration.Controls.Add(this.tbpGeneralSetup);
            this.tabRegistration.Controls.Add(this.tbpSystemSetup);
            this.tabRegistration.Controls.Add(this.tbpCalibrationSetup);
            this.tabRegistration.Controls.Add(this.tbpDiagnostics);
            this.tabRegistration.Controls.Add(this.tbpSecurity);
            this.tabRegistration.Controls.Add(this.tbpDeliveryDisplay);
            this.tabRegistration.Controls.Add(this.tbpTicket);
            this.tabRegistration.Dock = System.Windows.Forms.DockStyle.Fill;
            this.CNetHelpProvider.SetHelpKeyword(this.tabRegistration, "EZCommand_Form_frmMain.htm#frmMain_tabRegistration");
            this.CNetHelpProvider.SetHelpNavigator(this.tabRegistration, System.Windows.Forms.HelpNavigator.Topic);
            this.tabRegistration.HotTrack = true;
            this.tabRegistration.Location = new System.Drawing.Point(3, 3);
            this.tabRegistration.Name = "tabRegistration";
            this.tabRegistration.SelectedIndex = 0;
            this.CNetHelpProvider.SetShowHelp(this.tabRegistration, true);
            this.tabRegistration.Size = new System.Drawing.Size(808, 521);
            this.tabRegistration.TabIndex = 0;
            // 
            // tbpPresetAndDelivery
            // 
            this.tbpPresetAndDelivery.Controls.Add(this.uclPresetAndDelivery1);
            this.CNetHelpProvider.SetHelpKeyword(this.tbpPresetAndDelivery, "EZCommand_Form_frmMain.htm#frmMain_tbpPresetAndDelivery_0");
            this.CNetHelpProvider.SetHelpNavigator(this.tbpPresetAndDelivery, System.Windows.Forms.HelpNavigator.Topic);
            this.tbpPresetAndDelivery.Location = new System.Drawing.Point(4, 22);
            this.tbpPresetAndDelivery.Name = TAB_REGISTRATION_PRESET_AND_DELIVERY;
            this.CNetHelpProvider.SetShowHelp(this.tbpPresetAndDelivery, true);
            this.tbpPresetAndDelivery.Size = new System.Drawing.Size(800, 495);
            this.tbpPresetAndDelivery.TabIndex = 7;
            this.tbpPresetAndDelivery.Text = "Preset and Delivery";
            this.tbpPresetAndDelivery.UseVisualStyleBackColor = true;
            // 
            // uclPresetAndDelivery1
            // 
            this.CNetHelpProvider.SetHelpKeyword(this.uclPresetAndDelivery1, "EZCommand_Form_frmMain.htm#frmMain_uclPresetAndDelivery");
            this.CNetHelpProvider.SetHelpNavigator(this.uclPresetAndDelivery1, System.Windows.Forms.HelpNavigator.Topic);
            this.uclPresetAndDelivery1.Location = new System.Drawing.Point(4, 27);
            this.uclPresetAndDelivery1.Name = "uclPresetAndDelivery1";
            this.CNetHelpProvider.SetShowHelp(this.uclPresetAndDelivery1, true);
            this.uclPresetAndDelivery1.Size = new System.Drawing.Size(793, 441);
            this.uclPresetAndDelivery1.TabIndex = 0;
            // 
            // tbpGeneralSetup
            // 
            this.tbpGeneralSetup.Controls.Add(this.uclGeneralSetup1);
            this.CNetHelpProvider.SetHelpKeyword(this.tbpGeneralSetup, "EZCommand_Form_frmMain.htm#frmMain_tbpGeneralSetup_1");
            this.CNetHelpProvider.SetHelpNavigator(this.tbpGeneralSetup, System.Windows.Forms.HelpNavigator.Topic);
            this.tbpGeneralSetup.Location = new System.Drawing.Point(4, 22);
            this.tbpGeneralSetup.Name = TAB_REGISTRATION_GENERAL_SETUP;
            this.tbpGeneralSetup.Padding = new System.Windows.Forms.Padding(3);
            this.CNetHelpProvider.SetShowHelp(this.tbpGeneralSetup, true);
            this.tbpGeneralSetup.Size = new System.Drawing.Size(800, 495);
            this.tbpGeneralSetup.TabIndex = 0;
            this.tbpGeneralSetup.Text = "General Setup";
            this.tbpGeneralSetup.UseVisualStyleBackColor = true;
            // 
            // uclGeneralSetup1
            // 
            this.CNetHelpProvider.SetHelpKeyword(this.uclGeneralSetup1, "EZCommand_Form_frmMain.htm#frmMain_uclGeneralSetup");
            this.CNetHelpProvider.SetHelpNavigator(this.uclGeneralSetup1, System.Windows.Forms.HelpNavigator.Topic);
            this.uclGeneralSetup1.Location = new System.Drawing.Point(4, 27);
            this.uclGeneralSetup1.Name = "uclGeneralSetup1";
            this.CNetHelpProvider.SetShowHelp(this.uclGeneralSetup1, true);
            this.uclGeneralSetup1.Size = new System.Drawing.Size(793, 441);
            this.uclGeneralSetup1.TabIndex = 0;
            // 
            // tbpSystemSetup
            // 
            this.tbpSystemSetup.Controls.Add(this.uclSystemSetup1);
            this.CNetHelpProvider.SetHelpKeyword(this.tbpSystemSetup, "EZCommand_Form_frmMain.htm#frmMain_tbpSystemSetup_2");
            this.CNetHelpProvider.SetHelpNavigator(this.tbpSystemSetup, System.Windows.Forms.HelpNavigator.Topic);
            this.tbpSystemSetup.Location = new System.Drawing.Point(4, 22);
            this.tbpSystemSetup.Name = TAB_REGISTRATION_SYSTEM_SETUP;
            this.tbpSystemSetup.Padding = new System.Windows.Forms.Padding(3);
            this.CNetHelpProvider.SetShowHelp(this.tbpSystemSetup, true);
            this.tbpSystemSetup.Size = new System.Drawing.Size(800, 495);
            this.tbpSystemSetup.TabIndex = 1;
            this.tbpSystemSetup.Text = "System Setup";
            this.tbpSystemSetup.UseVisualStyleBackColor = true;
            // 
            // uclSystemSetup1
            // 
            this.CNetHelpProvider.SetHelpKeyword(this.uclSystemSetup1, "EZCommand_Form_frmMain.htm#frmMain_uclSystemSetup");
            this.CNetHelpProvider.SetHelpNavigator(this.uclSystemSetup1, System.Windows.Forms.HelpNavigator.Topic);
            this.uclSystemSetup1.Location = new System.Drawing.Point(4, 27);
            this.uclSystemSetup1.Name = "uclSystemSetup1";
            this.CNetHelpProvider.SetShowHelp(this.uclSystemSetup1, true);
            this.uclSystemSetup1.Size = new System.Drawing.Size(793, 441);
            this.uclSystemSetup1.TabIndex = 0;
            // 
            // tbpCalibrationSetup
            // 
            this.tbpCalibrationSetup.Controls.Add(this.uclCalibrationSetup1);
            this.CNetHelpProvider.SetHelpKeyword(this.tbpCalibrationSetup, "EZCommand_Form_frmMain.htm#frmMain_tbpCalibrationSetup_3");
            this.CNetHelpProvider.SetHelpNavigator(this.tbpCalibrationSetup, System.Windows.Forms.HelpNavigator.Topic);
            this.tbpCalibrationSetup.Location = new System.Drawing.Point(4, 22);
            this.tbpCalibrationSetup.Name = TAB_REGISTRATION_CALIBRATION_SETUP;
            this.CNetHelpProvider.SetShowHelp(this.tbpCalibrationSetup, true);
            this.tbpCalibrationSetup.Size = new System.Drawing.Size(800, 495);
            this.tbpCalibrationSetup.TabIndex = 2;
            this.tbpCalibrationSetup.Text = "Calibration Setup";
            this.tbpCalibrationSetup.UseVisualStyleBackColor = true;
            // 
            // uclCalibrationSetup1
            // 
            this.CNetHelpProvider.SetHelpKeyword(this.uclCalibrationSetup1, "EZCommand_Form_frmMain.htm#frmMain_uclCalibrationSetup");
            this.CNetHelpProvider.SetHelpNavigator(this.uclCalibrationSetup1, System.Windows.Forms.HelpNavigator.Topic);
            this.uclCalibrationSetup1.Location = new System.Drawing.Point(4, 27);
            this.uclCalibrationSetup1.Name = "uclCalibrationSetup1";
            this.CNetHelpProvider.SetShowHelp(this.uclCalibrationSetup1, true);
            this.uclCalibrationSetup1.Size = new System.Drawing.Size(793, 441);
            this.uclCalibrationSetup1.TabIndex = 0;
            // 
            // tbpDiagnostics
            // 
            this.tbpDiagnostics.Controls.Add(this.uclDiagnostics1);
            this.CNetHelpProvider.SetHelpKeyword(this.tbpDiagnostics, "EZCommand_Form_frmMain.htm#frmMain_tbpDiagnostics_4");
            this.CNetHelpProvider.SetHelpNavigator(this.tbpDiagnostics, System.Windows.Forms.HelpNavigator.Topic);
            this.tbpDiagnostics.Location = new System.Drawing.Point(4, 22);
            this.tbpDiagnostics.Name = TAB_REGISTRATION_DIAGNOSTICS;
            this.CNetHelpProvider.SetShowHelp(this.tbpDiagnostics, true);
            this.tbpDiagnostics.Size = new System.Drawing.Size(800, 495);
            this.tbpDiagnostics.TabIndex = 4;
            this.tbpDiagnostics.Text = "Diagnostics";
            this.tbpDiagnostics.UseVisualStyleBackColor = true;
            // 
            // uclDiagnostics1
            // 
            this.CNetHelpProvider.SetHelpKeyword(this.uclDiagnostics1, "EZCommand_Form_frmMain.htm#frmMain_uclDiagnostics");
            this.CNetHelpProvider.SetHelpNavigator(this.uclDiagnostics1, System.Windows.Forms.HelpNavigator.Topic);
            this.uclDiagnostics1.Location = new System.Drawing.Point(15, 30);
            this.uclDiagnostics1.Name = "uclDiagnostics1";
            this.CNetHelpProvider.SetShowHelp(this.uclDiagnostics1, true);
            this.uclDiagnostics1.Size = new System.Drawing.Size(771, 435);
            this.uclDiagnostics1.TabIndex = 0;
            // 
            // tbpSecurity
            // 
            this.tbpSecurity.Controls.Add(this.uclSecurity1);
            this.CNetHelpProvider.SetHelpKeyword(this.tbpSecurity, "EZCommand_Form_frmMain.htm#frmMain_tbpSecurity_5");
            this.CNetHelpProvider.SetHelpNavigator(this.tbpSecurity, System.Windows.Forms.HelpNavigator.Topic);
            this.tbpSecurity.Location = new System.Drawing.Point(4, 22);
            this.tbpSecurity.Name = TAB_REGISTRATION_SECURITY;
            this.CNetHelpProvider.SetShowHelp(this.tbpSecurity, true);
            this.tbpSecurity.Size = new System.Drawing.Size(800, 495);
            this.tbpSecurity.TabIndex = 5;
            this.tbpSecurity.Text = "Security";
            this.tbpSecurity.UseVisualStyleBackColor = true;
            // 
            // uclSecurity1
            // 
            this.CNetHelpProvider.SetHelpKeyword(this.uclSecurity1, "EZCommand_Form_frmMain.htm#frmMain_uclSecurity");
            this.CNetHelpProvider.SetHelpNavigator(this.uclSecurity1, System.Windows.Forms.HelpNavigator.Topic);
            this.uclSecurity1.Location = new System.Drawing.Point(4, 27);
            this.uclSecurity1.Name = "uclSecurity1";
            this.CNetHelpProvider.SetShowHelp(this.uclSecurity1, true);
            this.uclSecurity1.Size = new System.Drawing.Size(793, 441);
            this.uclSecurity1.TabIndex = 0;
            // 
            // tbpDeliveryDisplay
            // 
            this.tbpDeliveryDisplay.Controls.Add(this.uclDeliveryDisplay1);
            this.CNetHelpProvider.SetHelpKeyword(this.tbpDeliveryDisplay, "EZCommand_Form_frmMain.htm#frmMain_tbpDeliveryDisplay_6");
            this.CNetHelpProvider.SetHelpNavigator(this.tbpDeliveryDisplay, System.Windows.Forms.HelpNavigator.Topic);
            this.tbpDeliveryDisplay.Location = new System.Drawing.Point(4, 22);
            this.tbpDeliveryDisplay.Name = TAB_REGISTRATION_DELIVERY_DISPLAY;
            this.CNetHelpProvider.SetShowHelp(this.tbpDeliveryDisplay, true);
            this.tbpDeliveryDisplay.Size = new System.Drawing.Size(800, 495);
            this.tbpDeliveryDisplay.TabIndex = 3;
            this.tbpDeliveryDisplay.Text = "Delivery Display";
            this.tbpDeliveryDisplay.UseVisualStyleBackColor = true;
            // 
            // uclDeliveryDisplay1
            // 
            this.CNetHelpProvider.SetHelpKeyword(this.uclDeliveryDisplay1, "EZCommand_Form_frmMain.htm#frmMain_uclDeliveryDisplay");
            this.CNetHelpProvider.SetHelpNavigator(this.uclDeliveryDisplay1, System.Windows.Forms.HelpNavigator.Topic);
            this.uclDeliveryDisplay1.Location = new System.Drawing.Point(5, 9);
            this.uclDeliveryDisplay1.Name = "uclDeliveryDisplay1";
            this.CNetHelpProvider.SetShowHelp(this.uclDeliveryDisplay1, true);
            this.uclDeliveryDisplay1.Size = new System.Drawing.Size(790, 476);
            this.uclDeliveryDisplay1.TabIndex = 0;
            // 
            // tbpTicket
            // 
            this.tbpTicket.Controls.Add(this.uclTicket1);
            this.CNetHelpProvider.SetHelpKeyword(this.tbpTicket, "EZCommand_Form_frmMain.htm#frmMain_tbpTicket_7");
            this.CNetHelpProvider.SetHelpNavigator(this.tbpTicket, System.Windows.Forms.HelpNavigator.Topic);
            this.tbpTicket.Location = new System.Drawing.Point(4, 22);
            this.tbpTicket.Name = TAB_REGISTRATION_TICKET;
            this.CNetHelpProvider.SetShowHelp(this.tbpTicket, true);
            this.tbpTicket.Size = new System.Drawing.Size(800, 495);
            this.tbpTicket.TabIndex = 6;
            this.tbpTicket.Text = "Ticket";
            this.tbpTicket.UseVisualStyleBackColor = true;
            // 
            // uclTicket1
            // 
            this.CNetHelpProvider.SetHelpKeyword(this.uclTicket1, "EZCommand_Form_frmMain.htm#frmMain_uclTicket");
            this.CNetHelpProvider.SetHelpNavigator(this.uclTicket1, System.Windows.Forms.HelpNavigator.Topic);
            this.uclTicket1.Location = new System.Drawing.Point(5, 9);
            this.uclTicket1.Name = "uclTicket1";
            this.CNetHelpProvider.SetShowHelp(this.uclTicket1, true);
            this.uclTicket1.Size = new System.Drawing.Size(790, 476);
            this.uclTicket1.TabIndex = 0;
            // 
            // tbpPOSSettings
            // 
            this.tbpPOSSettings.Controls.Add(this.tabPOSSettings);
            this.CNetHelpProvider.SetHelpKeyword(this.tbpPOSSettings, "EZCommand_Form_frmMain.htm#frmMain_tbpPOSSettings_1");
            this.CNetHelpProvider.SetHelpNavigator(this.tbpPOSSettings, System.Windows.Forms.HelpNavigator.Topic);
            this.tbpPOSSettings.Location = new System.Drawing.Point(4, 22);
            this.tbpPOSSettings.Name = TAB_MAIN_POS_SETTINGS;
            this.tbpPOSSettings.Padding = new System.Windows.Forms.Padding(3);
            this.CNetHelpProvider.SetShowHelp(this.tbpPOSSettings, true);
            this.tbpPOSSettings.Size = new System.Drawing.Size(814, 527);
            this.tbpPOSSettings.TabIndex = 1;
            this.tbpPOSSettings.Text = "POS Settings";
            this.tbpPOSSettings.UseVisualStyleBackColor = true;
            // 
            // tabPOSSettings
            // 
            this.tabPOSSettings.Controls.Add(this.tbpAllProductSettings);
            this.tabPOSSettings.Controls.Add(this.tbpProductSetup);
            this.tabPOSSettings.Controls.Add(this.tbpTax);
            this.tabPOSSettings.Controls.Add(this.tbpVolumeDiscount);
            this.tabPOSSettings.Controls.Add(this.tbpCashDiscount);
            this.tabPOSSettings.Controls.Add(this.tbpMiscellaneousCharges);
            this.tabPOSSettings.Controls.Add(this.tbpPriceUpdate);
            this.tabPOSSettings.Dock = System.Windows.Forms.DockStyle.Fill;
            this.CNetHelpProvider.SetHelpKeyword(this.tabPOSSettings, "EZCommand_Form_frmMain.htm#frmMain_tabPOSSettings");
            this.CNetHelpProvider.SetHelpNavigator(this.tabPOSSettings, System.Windows.Forms.HelpNavigator.Topic);
            this.tabPOSSettings.Location = new System.Drawing.Point(3, 3);
            this.tabPOSSettings.Name = "tabPOSSettings";
            this.tabPOSSettings.SelectedIndex = 0;
            this.CNetHelpProvider.SetShowHelp(this.tabPOSSettings, true);
            this.tabPOSSettings.Size = new System.Drawing.Size(186, 68);
            this.tabPOSSettings.TabIndex = 0;
            // 
            // tbpAllProductSettings
            // 
            this.tbpAllProductSettings.Controls.Add(this.uclPOSAllProductSettings1);
            this.CNetHelpProvider.SetHelpKeyword(this.tbpAllProductSettings, "EZCommand_Form_frmMain.htm#frmMain_tbpAllProductSettings_0");
            this.CNetHelpProvider.SetHelpNavigator(this.tbpAllProductSettings, System.Windows.Forms.HelpNavigator.Topic);
            this.tbpAllProductSettings.Location = new System.Drawing.Point(4, 22);
            this.tbpAllProductSettings.Name = TAB_POS_ALL_PRODUCT_SETTINGS;
            this.tbpAllProductSettings.Padding = new System.Windows.Forms.Padding(3);
            this.CNetHelpProvider.SetShowHelp(this.tbpAllProductSettings, true);
            this.tbpAllProductSettings.Size = new System.Drawing.Size(178, 42);
            this.tbpAllProductSettings.TabIndex = 0;
            this.tbpAllProductSettings.Text = "All Product Settings";
            this.tbpAllProductSettings.UseVisualStyleBackColor = true;
            // 
            // uclPOSAllProductSettings1
            // 
            this.CNetHelpProvider.SetHelpKeyword(this.uclPOSAllProductSettings1, "EZCommand_Form_frmMain.htm#frmMain_uclPOSAllProductSettings");
            this.CNetHelpProvider.SetHelpNavigator(this.uclPOSAllProductSettings1, System.Windows.Forms.HelpNavigator.Topic);
            this.uclPOSAllProductSettings1.Location = new System.Drawing.Point(4, 27);
            this.uclPOSAllProductSettings1.Name = "uclPOSAllProductSettings1";
            this.CNetHelpProvider.SetShowHelp(this.uclPOSAllProductSettings1, true);
            this.uclPOSAllProductSettings1.Size = new System.Drawing.Size(793, 441);
            this.uclPOSAllProductSettings1.TabIndex = 0;
            // 
            // tbpProductSetup
            // 
            this.tbpProductSetup.Controls.Add(this.uclPOSProductSetupDetail1);
            this.CNetHelpProvider.SetHelpKeyword(this.tbpProductSetup, "EZCommand_Form_frmMain.htm#frmMain_tbpProductSetup_1");
            this.CNetHelpProvider.SetHelpNavigator(this.tbpProductSetup, System.Windows.Forms.HelpNavigator.Topic);
            this.tbpProductSetup.Location = new System.Drawing.Point(4, 22);
            this.tbpProductSetup.Name = TAB_POS_PRODUCT_SETUP;
            this.tbpProductSetup.Padding = new System.Windows.Forms.Padding(3);
            this.CNetHelpProvider.SetShowHelp(this.tbpProductSetup, true);
            this.tbpProductSetup.Size = new System.Drawing.Size(178, 42);
            this.tbpProductSetup.TabIndex = 1;
            this.tbpProductSetup.Text = "Product Setup";
            this.tbpProductSetup.UseVisualStyleBackColor = true;
            // 
            // uclPOSCashDiscount1
            // 
            this.CNetHelpProvider.SetHelpKeyword(this.uclPOSCashDiscount1, "EZCommand_Form_frmMain.htm#frmMain_uclPOSCashDiscount");
            this.CNetHelpProvider.SetHelpNavigator(this.uclPOSCashDiscount1, System.Windows.Forms.HelpNavigator.Topic);
            this.uclPOSCashDiscount1.Location = new System.Drawing.Point(4, 27);
            this.uclPOSCashDiscount1.Name = "uclPOSCashDiscount1";
            this.CNetHelpProvider.SetShowHelp(this.uclPOSCashDiscount1, true);
            this.uclPOSCashDiscount1.Size = new System.Drawing.Size(793, 441);
            this.uclPOSCashDiscount1.TabIndex = 0;
            // 
            // uclPOSTax1
            // 
            this.CNetHelpProvider.SetHelpKeyword(this.uclPOSTax1, "EZCommand_Form_frmMain.htm#frmMain_uclPOSTax");
            this.CNetHelpProvider.SetHelpNavigator(this.uclPOSTax1, System.Windows.Forms.HelpNavigator.Topic);
            this.uclPOSTax1.Location = new System.Drawing.Point(4, 27);
            this.uclPOSTax1.Name = "uclPOSTax1";
            this.CNetHelpProvider.SetShowHelp(this.uclPOSTax1, true);
            this.uclPOSTax1.Size = new System.Drawing.Size(793, 441);
            this.uclPOSTax1.TabIndex = 0;
            // 
            // uclPOSVolumeDiscount1
            // 
            this.CNetHelpProvider.SetHelpKeyword(this.uclPOSVolumeDiscount1, "EZCommand_Form_frmMain.htm#frmMain_uclPOSVolumeDiscount");
            this.CNetHelpProvider.SetHelpNavigator(this.uclPOSVolumeDiscount1, System.Windows.Forms.HelpNavigator.Topic);
            this.uclPOSVolumeDiscount1.Location = new System.Drawing.Point(4, 27);
            this.uclPOSVolumeDiscount1.Name = "uclPOSVolumeDiscount1";
            this.CNetHelpProvider.SetShowHelp(this.uclPOSVolumeDiscount1, true);
            this.uclPOSVolumeDiscount1.Size = new System.Drawing.Size(793, 441);
            this.uclPOSVolumeDiscount1.TabIndex = 0;
            // 
            // uclPOSProductSetupDetail1
            // 
            this.CNetHelpProvider.SetHelpKeyword(this.uclPOSProductSetupDetail1, "EZCommand_Form_frmMain.htm#frmMain_uclPOSProductSetupDetail");
            this.CNetHelpProvider.SetHelpNavigator(this.uclPOSProductSetupDetail1, System.Windows.Forms.HelpNavigator.Topic);
            this.uclPOSProductSetupDetail1.Location = new System.Drawing.Point(4, 27);
            this.uclPOSProductSetupDetail1.Name = "uclPOSProductSetupDetail1";
            this.CNetHelpProvider.SetShowHelp(this.uclPOSProductSetupDetail1, true);
            this.uclPOSProductSetupDetail1.Size = new System.Drawing.Size(793, 441);
            this.uclPOSProductSetupDetail1.TabIndex = 1;
            // 
            // tbpTax
            // 
            this.tbpTax.Controls.Add(this.uclPOSTax1);
            this.CNetHelpProvider.SetHelpKeyword(this.tbpTax, "EZCommand_Form_frmMain.htm#frmMain_tbpTax_2");
            this.CNetHelpProvider.SetHelpNavigator(this.tbpTax, System.Windows.Forms.HelpNavigator.Topic);
            this.tbpTax.Location = new System.Drawing.Point(4, 22);
            this.tbpTax.Name = TAB_POS_TAX;
            this.CNetHelpProvider.SetShowHelp(this.tbpTax, true);
            this.tbpTax.Size = new System.Drawing.Size(178, 42);
            this.tbpTax.TabIndex = 2;
            this.tbpTax.Text = "Tax";
            this.tbpTax.UseVisualStyleBackColor = true;
            // 
            // tbpVolumeDiscount
            // 
            this.tbpVolumeDiscount.Controls.Add(this.uclPOSVolumeDiscount1);
            this.CNetHelpProvider.SetHelpKeyword(this.tbpVolumeDiscount, "EZCommand_Form_frmMain.htm#frmMain_tbpVolumeDiscount_3");
            this.CNetHelpProvider.SetHelpNavigator(this.tbpVolumeDiscount, System.Windows.Forms.HelpNavigator.Topic);
            this.tbpVolumeDiscount.Location = new System.Drawing.Point(4, 22);
            this.tbpVolumeDiscount.Name = TAB_POS_VOLUME_DISCOUNT;
            this.CNetHelpProvider.SetShowHelp(this.tbpVolumeDiscount, true);
            this.tbpVolumeDiscount.Size = new System.Drawing.Size(178, 42);
            this.tbpVolumeDiscount.TabIndex = 3;
            this.tbpVolumeDiscount.Text = "Volume Discount";
            this.tbpVolumeDiscount.UseVisualStyleBackColor = true;
            // 
            // tbpCashDiscount
            // 
            this.tbpCashDiscount.Controls.Add(this.uclPOSCashDiscount1);
            this.CNetHelpProvider.SetHelpKeyword(this.tbpCashDiscount, "EZCommand_Form_frmMain.htm#frmMain_tbpCashDiscount_4");
            this.CNetHelpProvider.SetHelpNavigator(this.tbpCashDiscount, System.Windows.Forms.HelpNavigator.Topic);
            this.tbpCashDiscount.Location = new System.Drawing.Point(4, 22);
            this.tbpCashDiscount.Name = TAB_POS_CASH_DISCOUNT;
            this.CNetHelpProvider.SetShowHelp(this.tbpCashDiscount, true);
            this.tbpCashDiscount.Size = new System.Drawing.Size(178, 42);
            this.tbpCashDiscount.TabIndex = 4;
            this.tbpCashDiscount.Text = "Cash Discount";
            this.tbpCashDiscount.UseVisualStyleBackColor = true;
            // 
            // tbpMiscellaneousCharges
            // 
            this.tbpMiscellaneousCharges.Controls.Add(this.uclPOSMiscellaneousCharges1);
            this.CNetHelpProvider.SetHelpKeyword(this.tbpMiscellaneousCharges, "EZCommand_Form_frmMain.htm#frmMain_tbpMiscellaneousCharges_5");
            this.CNetHelpProvider.SetHelpNavigator(this.tbpMiscellaneousCharges, System.Windows.Forms.HelpNavigator.Topic);
            this.tbpMiscellaneousCharges.Location = new System.Drawing.Point(4, 22);
            this.tbpMiscellaneousCharges.Name = TAB_POS_MISCELLANEOUS_CHARGES;
            this.CNetHelpProvider.SetShowHelp(this.tbpMiscellaneousCharges, true);
            this.tbpMiscellaneousCharges.Size = new System.Drawing.Size(178, 42);
            this.tbpMiscellaneousCharges.TabIndex = 5;
            this.tbpMiscellaneousCharges.Text = "Miscellaneous Charges";
            this.tbpMiscellaneousCharges.UseVisualStyleBackColor = true;
            // 
            // uclPOSMiscellaneousCharges1
            // 
            this.CNetHelpProvider.SetHelpKeyword(this.uclPOSMiscellaneousCharges1, "EZCommand_Form_frmMain.htm#frmMain_uclPOSMiscellaneousCharges");
            this.CNetHelpProvider.SetHelpNavigator(this.uclPOSMiscellaneousCharges1, System.Windows.Forms.HelpNavigator.Topic);
            this.uclPOSMiscellaneousCharges1.Location = new System.Drawing.Point(4, 27);
            this.uclPOSMiscellaneousCharges1.Name = "uclPOSMiscellaneousCharges1";
            this.CNetHelpProvider.SetShowHelp(this.uclPOSMiscellaneousCharges1, true);
            this.uclPOSMiscellaneousCharges1.Size = new System.Drawing.Size(793, 441);
            this.uclPOSMiscellaneousCharges1.TabIndex = 0;
            // 
            // tbpPriceUpdate
            // 
            this.tbpPriceUpdate.Controls.Add(this.uclPOSPriceUpdate1);
            this.CNetHelpProvider.SetHelpKeyword(this.tbpPriceUpdate, "EZCommand_Form_frmMain.htm#frmMain_tbpPriceUpdate_6");
            this.CNetHelpProvider.SetHelpNavigator(this.tbpPriceUpdate, System.Windows.Forms.HelpNavigator.Topic);
            this.tbpPriceUpdate.Location = new System.Drawing.Point(4, 22);
            this.tbpPriceUpdate.Name = TAB_POS_PRICE_UPDATE;
            this.CNetHelpProvider.SetShowHelp(this.tbpPriceUpdate, true);
            this.tbpPriceUpdate.Size = new System.Drawing.Size(178, 42);
            this.tbpPriceUpdate.TabIndex = 6;
            this.tbpPriceUpdate.Text = "Price Update";
            this.tbpPriceUpdate.UseVisualStyleBackColor = true;
            // 
            // uclPOSPriceUpdate1
            // 
            this.CNetHelpProvider.SetHelpKeyword(this.uclPOSPriceUpdate1, "EZCommand_Form_frmMain.htm#frmMain_uclPOSPriceUpdate");
            this.CNetHelpProvider.SetHelpNavigator(this.uclPOSPriceUpdate1, System.Windows.Forms.HelpNavigator.Topic);
            this.uclPOSPriceUpdate1.Location = new System.Drawing.Point(4, 27);
            this.uclPOSPriceUpdate1.Name = "uclPOSPriceUpdate1";
            this.CNetHelpProvider.SetShowHelp(this.uclPOSPriceUpdate1, true);
            this.uclPOSPriceUpdate1.Size = new System.Drawing.Size(793, 441);
            this.uclPOSPriceUpdate1.TabIndex = 0;
            // 
            // tbpFlashSoftware
            // 
            this.tbpFlashSoftware.Controls.Add(this.tabFlashSoftware);
            this.CNetHelpProvider.SetHelpKeyword(this.tbpFlashSoftware, "EZCommand_Form_frmMain.htm#frmMain_tbpFlashSoftware_2");
            this.CNetHelpProvider.SetHelpNavigator(this.tbpFlashSoftware, System.Windows.Forms.HelpNavigator.Topic);
            this.tbpFlashSoftware.Location = new System.Drawing.Point(4, 22);
            this.tbpFlashSoftware.Name = TAB_MAIN_FLASH_SOFTWARE;
            this.CNetHelpProvider.SetShowHelp(this.tbpFlashSoftware, true);
            this.tbpFlashSoftware.Size = new System.Drawing.Size(814, 527);
            this.tbpFlashSoftware.TabIndex = 3;
            this.tbpFlashSoftware.Text = "Flash Software";
            this.tbpFlashSoftware.UseVisualStyleBackColor = true;
            // 
            // tabFlashSoftware
            // 
            this.tabFlashSoftware.Controls.Add(this.tbpFlashLCRPlusPlus);
            this.tabFlashSoftware.Controls.Add(this.tbpFlashLCR);
            this.tabFlashSoftware.Controls.Add(this.tbpFlashLCR600);
            this.CNetHelpProvider.SetHelpKeyword(this.tabFlashSoftware, "EZCommand_Form_frmMain.htm#frmMain_tabFlashSoftware");
            this.CNetHelpProvider.SetHelpNavigator(this.tabFlashSoftware, System.Windows.Forms.HelpNavigator.Topic);
            this.tabFlashSoftware.Location = new System.Drawing.Point(8, 12);
            this.tabFlashSoftware.Name = "tabFlashSoftware";
            this.tabFlashSoftware.SelectedIndex = 0;
            this.CNetHelpProvider.SetShowHelp(this.tabFlashSoftware, true);
            this.tabFlashSoftware.Size = new System.Drawing.Size(798, 499);
            this.tabFlashSoftware.TabIndex = 1;
            // 
            // tbpFlashLCRPlusPlus
            // 
            this.tbpFlashLCRPlusPlus.Controls.Add(this.uclLCRLoader1);
            this.CNetHelpProvider.SetHelpKeyword(this.tbpFlashLCRPlusPlus, "EZCommand_Form_frmMain.htm#frmMain_tbpFlashLCR600_0");
            this.CNetHelpProvider.SetHelpNavigator(this.tbpFlashLCRPlusPlus, System.Windows.Forms.HelpNavigator.Topic);
            this.tbpFlashLCRPlusPlus.Location = new System.Drawing.Point(4, 22);
            this.tbpFlashLCRPlusPlus.Name = TAB_FLASH_LCR_PLUS_PLUS;
            this.tbpFlashLCRPlusPlus.Padding = new System.Windows.Forms.Padding(3);
            this.CNetHelpProvider.SetShowHelp(this.tbpFlashLCRPlusPlus, true);
            this.tbpFlashLCRPlusPlus.Size = new System.Drawing.Size(790, 473);
            this.tbpFlashLCRPlusPlus.TabIndex = 0;
            this.tbpFlashLCRPlusPlus.Text = "LCR++";
            this.tbpFlashLCRPlusPlus.UseVisualStyleBackColor = true;
            // 
            // uclLCRLoader1
            // 
            this.CNetHelpProvider.SetHelpKeyword(this.uclLCRLoader1, "EZCommand_Form_frmMain.htm#frmMain_uclLCRLoader");
            this.CNetHelpProvider.SetHelpNavigator(this.uclLCRLoader1, System.Windows.Forms.HelpNavigator.Topic);
            this.uclLCRLoader1.Location = new System.Drawing.Point(7, 27);
            this.uclLCRLoader1.Name = "uclLCRLoader1";
            this.CNetHelpProvider.SetShowHelp(this.uclLCRLoader1, true);
            this.uclLCRLoader1.Size = new System.Drawing.Size(777, 418);
            this.uclLCRLoader1.TabIndex = 1;
            // 
            // tbpFlashLCR
            // 
            this.tbpFlashLCR.Controls.Add(this.uclOldLoader1);
            this.CNetHelpProvider.SetHelpKeyword(this.tbpFlashLCR, "EZCommand_Form_frmMain.htm#frmMain_tbpFlashLCR_1");
            this.CNetHelpProvider.SetHelpNavigator(this.tbpFlashLCR, System.Windows.Forms.HelpNavigator.Topic);
            this.tbpFlashLCR.Location = new System.Drawing.Point(4, 22);
            this.tbpFlashLCR.Name = TAB_FLASH_LCR;
            this.tbpFlashLCR.Padding = new System.Windows.Forms.Padding(3);
            this.CNetHelpProvider.SetShowHelp(this.tbpFlashLCR, true);
            this.tbpFlashLCR.Size = new System.Drawing.Size(790, 473);
            this.tbpFlashLCR.TabIndex = 1;
            this.tbpFlashLCR.Text = "LCR/LCRII";
            this.tbpFlashLCR.UseVisualStyleBackColor = true;
            // 
            // uclOldLoader1
            // 
            this.uclOldLoader1.Cursor = System.Windows.Forms.Cursors.Default;
            this.CNetHelpProvider.SetHelpKeyword(this.uclOldLoader1, "EZCommand_Form_frmMain.htm#frmMain_uclOldLoader");
            this.CNetHelpProvider.SetHelpNavigator(this.uclOldLoader1, System.Windows.Forms.HelpNavigator.Topic);
            this.uclOldLoader1.Location = new System.Drawing.Point(52, 9);
            this.uclOldLoader1.Name = "uclOldLoader1";
            this.CNetHelpProvider.SetShowHelp(this.uclOldLoader1, true);
            this.uclOldLoader1.Size = new System.Drawing.Size(687, 458);
            this.uclOldLoader1.TabIndex = 0;
            // 
            // tbpFlashLCR600
            // 
            this.tbpFlashLCR600.Controls.Add(this.uclNewLoader1);
            this.CNetHelpProvider.SetHelpKeyword(this.tbpFlashLCR600, "EZCommand_Form_frmMain.htm#frmMain_tbpNewLoader_2");
            this.CNetHelpProvider.SetHelpNavigator(this.tbpFlashLCR600, System.Windows.Forms.HelpNavigator.Topic);
            this.tbpFlashLCR600.Location = new System.Drawing.Point(4, 22);
            this.tbpFlashLCR600.Name = TAB_FLASH_LCR600;
            this.CNetHelpProvider.SetShowHelp(this.tbpFlashLCR600, true);
            this.tbpFlashLCR600.Size = new System.Drawing.Size(790, 473);
            this.tbpFlashLCR600.TabIndex = 2;
            this.tbpFlashLCR600.Text = LCR600;
            this.tbpFlashLCR600.UseVisualStyleBackColor = true;
            // 
            // uclNewLoader1
            // 
            this.CNetHelpProvider.SetHelpKeyword(this.uclNewLoader1, "EZCommand_Form_frmMain.htm#frmMain_uclNewLoader");
            this.CNetHelpProvider.SetHelpNavigator(this.uclNewLoader1, System.Windows.Forms.HelpNavigator.Topic);
            this.uclNewLoader1.Location = new System.Drawing.Point(4, 4);
            this.uclNewLoader1.Name = "uclNewLoader1";
            this.CNetHelpProvider.SetShowHelp(this.uclNewLoader1, true);
            this.uclNewLoader1.Size = new System.Drawing.Size(782, 466);
            this.uclNewLoader1.TabIndex = 0;
            // 
            // mnuMain
            // 
            this.mnuMain.Items.AddRange(new System.Windows.Forms.ToolStripItem[] {
            this.mimFile,
            this.mimEdit,
            this.mimTools,
            this.mimHelp});
            this.mnuMain.Location = new System.Drawing.Point(0, 0);
            this.mnuMain.Name = "mnuMain";
            this.mnuMain.Size = new System.Drawing.Size(822, 24);
            this.mnuMain.TabIndex = 3;
            this.mnuMain.Text = "menuStrip1";
            // 
            // mimFile
            // 
            this.mimFile.DropDownItems.AddRange(new System.Windows.Forms.ToolStripItem[] {
            this.mimFileNew,
            this.mimFileOpen,
            this.closeCurrentConfigurationToolStripMenuItem,
            this.toolStripSeparator2,
            this.mimFileSave,
            this.savePOSConfigurationToolStripMenuItem,
            this.mimFileSaveAs,
            this.toolStripSeparator3,
            this.toolStripSeparator4,
            this.mimFileUpdateLCRAll,
            this.mimFileUpdateLCRPOS,
            this.mimFileDisconnectLCR,
            this.toolStripMenuItem1,
            this.mimFileExit});
            this.mimFile.Name = "mimFile";
            this.mimFile.Size = new System.Drawing.Size(35, 20);
            this.mimFile.Text = "&File";
            // 
            // mimFileNew
            // 
            this.mimFileNew.Image = ((System.Drawing.Image)(resources.GetObject("mimFileNew.Image")));
            this.mimFileNew.ImageTransparentColor = System.Drawing.Color.Magenta;
            this.mimFileNew.Name = "mimFileNew";
            this.mimFileNew.ShortcutKeys = ((System.Windows.Forms.Keys)((System.Windows.Forms.Keys.Control | System.Windows.Forms.Keys.N)));
            this.mimFileNew.Size = new System.Drawing.Size(238, 22);
            this.mimFileNew.Text = "New Configuration";
            this.mimFileNew.Click += new System.EventHandler(this.mimFileNew_Click);
            // 
            // mimFileOpen
            // 
            this.mimFileOpen.Image = ((System.Drawing.Image)(resources.GetObject("mimFileOpen.Image")));
            this.mimFileOpen.ImageTransparentColor = System.Drawing.Color.Magenta;
            this.mimFileOpen.Name = "mimFileOpen";
            this.mimFileOpen.ShortcutKeys = ((System.Windows.Forms.Keys)((System.Windows.Forms.Keys.Control | System.Windows.Forms.Keys.O)));
            this.mimFileOpen.Size = new System.Drawing.Size(238, 22);
            this.mimFileOpen.Text = "Open Configuration";
            this.mimFileOpen.Click += new System.EventHandler(this.mimFileOpen_Click);
            // 
            // closeCurrentConfigurationToolStripMenuItem
            // 
            this.closeCurrentConfigurationToolStripMenuItem.Name = "closeCurrentConfigurationToolStripMenuItem";
            this.closeCurrentConfigurationToolStripMenuItem.Size = new System.Drawing.Size(238, 22);
            this.closeCurrentConfigurationToolStripMenuItem.Text = "Close Current Configuration";
            this.closeCurrentConfigurationToolStripMenuItem.Visible = false;
            this.closeCurrentConfigurationToolStripMenuItem.Click += new System.EventHandler(this.closeCurrentConfigurationToolStripMenuItem_Click);
            // 
            // toolStripSeparator2
            // 
            this.toolStripSeparator2.Name = "toolStripSeparator2";
            this.toolStripSeparator2.Size = new System.Drawing.Size(235, 6);
            // 
            // mimFileSave
            // 
            this.mimFileSave.Image = ((System.Drawing.Image)(resources.GetObject("mimFileSave.Image")));
            this.mimFileSave.ImageTransparentColor = System.Drawing.Color.Magenta;
            this.mimFileSave.Name = "mimFileSave";
            this.mimFileSave.ShortcutKeys = ((System.Windows.Forms.Keys)((System.Windows.Forms.Keys.Control | System.Windows.Forms.Keys.S)));
            this.mimFileSave.Size = new System.Drawing.Size(238, 22);
            this.mimFileSave.Text = "Save Configuration";
            this.mimFileSave.Click += new System.EventHandler(this.mimFileSave_Click);
            // 
            // savePOSConfigurationToolStripMenuItem
            // 
            this.savePOSConfigurationToolStripMenuItem.Name = "savePOSConfigurationToolStripMenuItem";
            this.savePOSConfigurationToolStripMenuItem.ShortcutKeys = ((System.Windows.Forms.Keys)((System.Windows.Forms.Keys.Control | System.Windows.Forms.Keys.P)));
            this.savePOSConfigurationToolStripMenuItem.Size = new System.Drawing.Size(238, 22);
            this.savePOSConfigurationToolStripMenuItem.Text = "Save POS Configuration";
            this.savePOSConfigurationToolStripMenuItem.Click += new System.EventHandler(this.savePOSConfigurationToolStripMenuItem_Click_1);
            // 
            // mimFileSaveAs
            // 
            this.mimFileSaveAs.Name = "mimFileSaveAs";
            this.mimFileSaveAs.Size = new System.Drawing.Size(238, 22);
            this.mimFileSaveAs.Text = "Save Configuration As...";
            this.mimFileSaveAs.Click += new System.EventHandler(this.mimFileSaveAs_Click);
            // 
            // toolStripSeparator3
            // 
            this.toolStripSeparator3.Name = "toolStripSeparator3";
            this.toolStripSeparator3.Size = new System.Drawing.Size(235, 6);
            this.toolStripSeparator3.Visible = false;
            // 
            // toolStripSeparator4
            // 
            this.toolStripSeparator4.Name = "toolStripSeparator4";
            this.toolStripSeparator4.Size = new System.Drawing.Size(235, 6);
            // 
            // mimFileUpdateLCRAll
            // 
            this.mimFileUpdateLCRAll.Name = "mimFileUpdateLCRAll";
            this.mimFileUpdateLCRAll.Size = new System.Drawing.Size(238, 22);
            this.mimFileUpdateLCRAll.Text = "Update LCR - All";
            this.mimFileUpdateLCRAll.Click += new System.EventHandler(this.mimFileUpdateLCRAll_Click);
            // 
            // mimFileUpdateLCRPOS
            // 
            this.mimFileUpdateLCRPOS.Name = "mimFileUpdateLCRPOS";
            this.mimFileUpdateLCRPOS.Size = new System.Drawing.Size(238, 22);
            this.mimFileUpdateLCRPOS.Text = "Update LCR - POS";
            this.mimFileUpdateLCRPOS.Click += new System.EventHandler(this.mimFileUpdateLCRPOS_Click);
            // 
            // mimFileDisconnectLCR
            // 
            this.mimFileDisconnectLCR.Name = "mimFileDisconnectLCR";
            this.mimFileDisconnectLCR.Size = new System.Drawing.Size(238, 22);
            this.mimFileDisconnectLCR.Text = "Disconnect LCR";
            this.mimFileDisconnectLCR.Click += new System.EventHandler(this.mimFileDisconnectLCR_Click);
            // 
            // toolStripMenuItem1
            // 
            this.toolStripMenuItem1.Name = "toolStripMenuItem1";
            this.toolStripMenuItem1.Size = new System.Drawing.Size(235, 6);
            // 
            // mimFileExit
            // 
            this.mimFileExit.Name = "mimFileExit";
            this.mimFileExit.Size = new System.Drawing.Size(238, 22);
            this.mimFileExit.Text = "E&xit";
            this.mimFileExit.Click += new System.EventHandler(this.mimFileExit_Click);
            // 
            // mimEdit
            // 
            this.mimEdit.DropDownItems.AddRange(new System.Windows.Forms.ToolStripItem[] {
            this.mimEditUndo,
            this.toolStripSeparator5,
            this.mimEditCut,
            this.mimEditCopy,
            this.mimEditPaste,
            this.toolStripSeparator6,
            this.mimEditSelectAll});
            this.mimEdit.Name = "mimEdit";
            this.mimEdit.Size = new System.Drawing.Size(37, 20);
            this.mimEdit.Text = "&Edit";
            // 
            // mimEditUndo
            // 
            this.mimEditUndo.Name = "mimEditUndo";
            this.mimEditUndo.ShortcutKeys = ((System.Windows.Forms.Keys)((System.Windows.Forms.Keys.Control | System.Windows.Forms.Keys.Z)));
            this.mimEditUndo.Size = new System.Drawing.Size(150, 22);
            this.mimEditUndo.Text = "Undo";
            this.mimEditUndo.Click += new System.EventHandler(this.mimEditUndo_Click);
            // 
            // toolStripSeparator5
            // 
            this.toolStripSeparator5.Name = "toolStripSeparator5";
            this.toolStripSeparator5.Size = new System.Drawing.Size(147, 6);
            // 
            // mimEditCut
            // 
            this.mimEditCut.Image = ((System.Drawing.Image)(resources.GetObject("mimEditCut.Image")));
            this.mimEditCut.ImageTransparentColor = System.Drawing.Color.Magenta;
            this.mimEditCut.Name = "mimEditCut";
            this.mimEditCut.ShortcutKeys = ((System.Windows.Forms.Keys)((System.Windows.Forms.Keys.Control | System.Windows.Forms.Keys.X)));
            this.mimEditCut.Size = new System.Drawing.Size(150, 22);
            this.mimEditCut.Text = "Cut";
            this.mimEditCut.Click += new System.EventHandler(this.mimEditCut_Click);
            // 
            // mimEditCopy
            // 
            this.mimEditCopy.Image = ((System.Drawing.Image)(resources.GetObject("mimEditCopy.Image")));
            this.mimEditCopy.ImageTransparentColor = System.Drawing.Color.Magenta;
            this.mimEditCopy.Name = "mimEditCopy";
            this.mimEditCopy.ShortcutKeys = ((System.Windows.Forms.Keys)((System.Windows.Forms.Keys.Control | System.Windows.Forms.Keys.C)));
            this.mimEditCopy.Size = new System.Drawing.Size(150, 22);
            this.mimEditCopy.Text = "Copy";
            this.mimEditCopy.Click += new System.EventHandler(this.mimEditCopy_Click);
            // 
            // mimEditPaste
            // 
            this.mimEditPaste.Image = ((System.Drawing.Image)(resources.GetObject("mimEditPaste.Image")));
            this.mimEditPaste.ImageTransparentColor = System.Drawing.Color.Magenta;
            this.mimEditPaste.Name = "mimEditPaste";
            this.mimEditPaste.ShortcutKeys = ((System.Windows.Forms.Keys)((System.Windows.Forms.Keys.Control | System.Windows.Forms.Keys.V)));
            this.mimEditPaste.Size = new System.Drawing.Size(150, 22);
            this.mimEditPaste.Text = "Paste";
            this.mimEditPaste.Click += new System.EventHandler(this.mimEditPaste_Click);
            // 
            // toolStripSeparator6
            // 
            this.toolStripSeparator6.Name = "toolStripSeparator6";
            this.toolStripSeparator6.Size = new System.Drawing.Size(147, 6);
            // 
            // mimEditSelectAll
            // 
            this.mimEditSelectAll.Name = "mimEditSelectAll";
            this.mimEditSelectAll.Size = new System.Drawing.Size(150, 22);
            this.mimEditSelectAll.Text = "Select All";
            this.mimEditSelectAll.Visible = false;
            this.mimEditSelectAll.Click += new System.EventHandler(this.mimEditSelectAll_Click);
            // 
            // mimTools
            // 
            this.mimTools.DropDownItems.AddRange(new System.Windows.Forms.ToolStripItem[] {
            this.mimToolsRefreshEnabled,
            this.mimToolsCustomize,
            this.mimToolsOptions,
            this.mimToolsConfigureCommPort});
            this.mimTools.Name = "mimTools";
            this.mimTools.Size = new System.Drawing.Size(44, 20);
            this.mimTools.Text = "&Tools";
            // 
            // mimToolsRefreshEnabled
            // 
            this.mimToolsRefreshEnabled.CheckOnClick = true;
            this.mimToolsRefreshEnabled.Name = "mimToolsRefreshEnabled";
            this.mimToolsRefreshEnabled.Size = new System.Drawing.Size(188, 22);
            this.mimToolsRefreshEnabled.Text = "Refresh Enabled";
            this.mimToolsRefreshEnabled.Click += new System.EventHandler(this.mimToolsRefreshEnabled_Click);
            // 
            // mimToolsCustomize
            // 
            this.mimToolsCustomize.Name = "mimToolsCustomize";
            this.mimToolsCustomize.Size = new System.Drawing.Size(188, 22);
            this.mimToolsCustomize.Text = "Customize";
            this.mimToolsCustomize.Visible = false;
            this.mimToolsCustomize.Click += new System.EventHandler(this.mimToolsCustomize_Click);
            // 
            // mimToolsOptions
            // 
            this.mimToolsOptions.CheckOnClick = true;
            this.mimToolsOptions.Name = "mimToolsOptions";
            this.mimToolsOptions.Size = new System.Drawing.Size(188, 22);
            this.mimToolsOptions.Text = "Diagnostic Logging";
            this.mimToolsOptions.Click += new System.EventHandler(this.mimToolsOptions_Click);
            // 
            // mimToolsConfigureCommPort
            // 
            this.mimToolsConfigureCommPort.Name = "mimToolsConfigureCommPort";
            this.mimToolsConfigureCommPort.Size = new System.Drawing.Size(188, 22);
            this.mimToolsConfigureCommPort.Text = "Setup Communication";
            this.mimToolsConfigureCommPort.Click += new System.EventHandler(this.mimToolsConfigureCommPort_Click);
            // 
            // mimHelp
            // 
            this.mimHelp.DropDownItems.AddRange(new System.Windows.Forms.ToolStripItem[] {
            this.mimHelpContents,
            this.mimHelpIndex,
            this.mimHelpSearch,
            this.toolStripSeparator7,
            this.mimHelpAbout});
            this.mimHelp.Name = "mimHelp";
            this.mimHelp.Size = new System.Drawing.Size(40, 20);
            this.mimHelp.Text = "He&lp";
            // 
            // mimHelpContents
            // 
            this.mimHelpContents.Name = "mimHelpContents";
            this.mimHelpContents.Size = new System.Drawing.Size(129, 22);
            this.mimHelpContents.Text = "Contents";
            this.mimHelpContents.Click += new System.EventHandler(this.mimHelpContents_Click);
            // 
            // mimHelpIndex
            // 
            this.mimHelpIndex.Name = "mimHelpIndex";
            this.mimHelpIndex.Size = new System.Drawing.Size(129, 22);
            this.mimHelpIndex.Text = "Index";
            this.mimHelpIndex.Click += new System.EventHandler(this.mimHelpIndex_Click);
            // 
            // mimHelpSearch
            // 
            this.mimHelpSearch.Name = "mimHelpSearch";
            this.mimHelpSearch.Size = new System.Drawing.Size(129, 22);
            this.mimHelpSearch.Text = "Search";
            this.mimHelpSearch.Click += new System.EventHandler(this.mimHelpSearch_Click);
            // 
            // toolStripSeparator7
            // 
            this.toolStripSeparator7.Name = "toolStripSeparator7";
            this.toolStripSeparator7.Size = new System.Drawing.Size(126, 6);
            // 
            // mimHelpAbout
            // 
            this.mimHelpAbout.Name = "mimHelpAbout";
            this.mimHelpAbout.Size = new System.Drawing.Size(129, 22);
            this.mimHelpAbout.Text = "About...";
            this.mimHelpAbout.Click += new System.EventHandler(this.mimHelpAbout_Click);
            // 
            // tbrMain
            // 
            this.CNetHelpProvider.SetHelpKeyword(this.tbrMain, "EZCommand_Form_frmMain.htm#frmMain_tbrMain");
            this.CNetHelpProvider.SetHelpNavigator(this.tbrMain, System.Windows.Forms.HelpNavigator.Topic);
            this.tbrMain.Items.AddRange(new System.Windows.Forms.ToolStripItem[] {
            this.tsbNew,
            this.tsbOpen,
            this.tsbSave,
            this.toolStripSeparator,
            this.tsbCut,
            this.tsbCopy,
            this.tsbPaste,
            this.toolStripSeparator1,
            this.tsbRefreshEnable,
            this.tsbConfigureCommPort,
            this.toolStripSeparator8,
            this.tsbHelp});
            this.tbrMain.Location = new System.Drawing.Point(0, 24);
            this.tbrMain.Name = "tbrMain";
            this.CNetHelpProvider.SetShowHelp(this.tbrMain, true);
            this.tbrMain.Size = new System.Drawing.Size(822, 25);
            this.tbrMain.TabIndex = 4;
            // 
            // tsbNew
            // 
            this.tsbNew.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            this.tsbNew.Image = ((System.Drawing.Image)(resources.GetObject("tsbNew.Image")));
            this.tsbNew.ImageTransparentColor = System.Drawing.Color.Magenta;
            this.tsbNew.Name = "tsbNew";
            this.tsbNew.Size = new System.Drawing.Size(23, 22);
            this.tsbNew.Text = "&New";
            this.tsbNew.Click += new System.EventHandler(this.tsbNew_Click);
            // 
            // tsbOpen
            // 
            this.tsbOpen.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            this.tsbOpen.Image = ((System.Drawing.Image)(resources.GetObject("tsbOpen.Image")));
            this.tsbOpen.ImageTransparentColor = System.Drawing.Color.Magenta;
            this.tsbOpen.Name = "tsbOpen";
            this.tsbOpen.Size = new System.Drawing.Size(23, 22);
            this.tsbOpen.Text = "&Open";
            this.tsbOpen.Click += new System.EventHandler(this.tsbOpen_Click);
            // 
            // tsbSave
            // 
            this.tsbSave.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            this.tsbSave.Image = ((System.Drawing.Image)(resources.GetObject("tsbSave.Image")));
            this.tsbSave.ImageTransparentColor = System.Drawing.Color.Magenta;
            this.tsbSave.Name = "tsbSave";
            this.tsbSave.Size = new System.Drawing.Size(23, 22);
            this.tsbSave.Text = "&Save";
            this.tsbSave.Click += new System.EventHandler(this.tsbSave_Click);
            // 
            // toolStripSeparator
            // 
            this.toolStripSeparator.Name = "toolStripSeparator";
            this.toolStripSeparator.Size = new System.Drawing.Size(6, 25);
            // 
            // tsbCut
            // 
            this.tsbCut.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            this.tsbCut.Image = ((System.Drawing.Image)(resources.GetObject("tsbCut.Image")));
            this.tsbCut.ImageTransparentColor = System.Drawing.Color.Magenta;
            this.tsbCut.Name = "tsbCut";
            this.tsbCut.Size = new System.Drawing.Size(23, 22);
            this.tsbCut.Text = "C&ut";
            this.tsbCut.Click += new System.EventHandler(this.tsbCut_Click);
            // 
            // tsbCopy
            // 
            this.tsbCopy.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            this.tsbCopy.Image = ((System.Drawing.Image)(resources.GetObject("tsbCopy.Image")));
            this.tsbCopy.ImageTransparentColor = System.Drawing.Color.Magenta;
            this.tsbCopy.Name = "tsbCopy";
            this.tsbCopy.Size = new System.Drawing.Size(23, 22);
            this.tsbCopy.Text = "&Copy";
            this.tsbCopy.Click += new System.EventHandler(this.tsbCopy_Click);
            // 
            // tsbPaste
            // 
            this.tsbPaste.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            this.tsbPaste.Image = ((System.Drawing.Image)(resources.GetObject("tsbPaste.Image")));
            this.tsbPaste.ImageTransparentColor = System.Drawing.Color.Magenta;
            this.tsbPaste.Name = "tsbPaste";
            this.tsbPaste.Size = new System.Drawing.Size(23, 22);
            this.tsbPaste.Text = "&Paste";
            this.tsbPaste.Click += new System.EventHandler(this.tsbPaste_Click);
            // 
            // toolStripSeparator1
            // 
            this.toolStripSeparator1.Name = "toolStripSeparator1";
            this.toolStripSeparator1.Size = new System.Drawing.Size(6, 25);
            // 
            // tsbRefreshEnable
            // 
            this.tsbRefreshEnable.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            this.tsbRefreshEnable.Image = ((System.Drawing.Image)(resources.GetObject("tsbRefreshEnable.Image")));
            this.tsbRefreshEnable.ImageTransparentColor = System.Drawing.Color.Magenta;
            this.tsbRefreshEnable.Name = "tsbRefreshEnable";
            this.tsbRefreshEnable.Size = new System.Drawing.Size(23, 22);
            this.tsbRefreshEnable.Click += new System.EventHandler(this.tsbRefreshEnable_Click);
            // 
            // tsbConfigureCommPort
            // 
            this.tsbConfigureCommPort.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            this.tsbConfigureCommPort.Image = ((System.Drawing.Image)(resources.GetObject("tsbConfigureCommPort.Image")));
            this.tsbConfigureCommPort.ImageTransparentColor = System.Drawing.Color.Magenta;
            this.tsbConfigureCommPort.Name = "tsbConfigureCommPort";
            this.tsbConfigureCommPort.Size = new System.Drawing.Size(23, 22);
            this.tsbConfigureCommPort.Text = "toolStripButton1";
            this.tsbConfigureCommPort.Visible = false;
            this.tsbConfigureCommPort.Click += new System.EventHandler(this.tsbConfigureCommPort_Click);
            // 
            // toolStripSeparator8
            // 
            this.toolStripSeparator8.Name = "toolStripSeparator8";
            this.toolStripSeparator8.Size = new System.Drawing.Size(6, 25);
            this.toolStripSeparator8.Visible = false;
            // 
            // tsbHelp
            // 
            this.tsbHelp.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            this.tsbHelp.Image = ((System.Drawing.Image)(resources.GetObject("tsbHelp.Image")));
            this.tsbHelp.ImageTransparentColor = System.Drawing.Color.Magenta;
            this.tsbHelp.Name = "tsbHelp";
            this.tsbHelp.Size = new System.Drawing.Size(23, 22);
            this.tsbHelp.Text = "He&lp";
            this.tsbHelp.Click += new System.EventHandler(this.tsbHelp_Click);
            // 
            // mnuContext
            // 
            this.mnuContext.Dock = System.Windows.Forms.DockStyle.None;
            this.mnuContext.Location = new System.Drawing.Point(713, 137);
            this.mnuContext.Name = "mnuContext";
            this.mnuContext.Size = new System.Drawing.Size(202, 24);
            this.mnuContext.TabIndex = 4;
            this.mnuContext.Text = "menuStrip2";
            // 
            // pnlBanner
            // 
            this.pnlBanner.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            this.pnlBanner.Controls.Add(this.gbxStatus);
            this.pnlBanner.Controls.Add(this.pbxLCRSwitch);
            this.pnlBanner.Controls.Add(this.gbxCommandIssue);
            this.pnlBanner.Controls.Add(this.gbxLCRConnect);
            this.pnlBanner.Dock = System.Windows.Forms.DockStyle.Top;
            this.CNetHelpProvider.SetHelpKeyword(this.pnlBanner, "EZCommand_Form_frmMain.htm#frmMain_pnlBanner");
            this.CNetHelpProvider.SetHelpNavigator(this.pnlBanner, System.Windows.Forms.HelpNavigator.Topic);
            this.pnlBanner.Location = new System.Drawing.Point(0, 49);
            this.pnlBanner.Name = "pnlBanner";
            this.CNetHelpProvider.SetShowHelp(this.pnlBanner, true);
            this.pnlBanner.Size = new System.Drawing.Size(822, 71);
            this.pnlBanner.TabIndex = 6;
            // 
            // gbxStatus
            // 
            this.gbxStatus.Controls.Add(this.lblStatus);
            this.gbxStatus.Dock = System.Windows.Forms.DockStyle.Fill;
            this.CNetHelpProvider.SetHelpKeyword(this.gbxStatus, "EZCommand_Form_frmMain.htm#frmMain_gbxStatus");
            this.CNetHelpProvider.SetHelpNavigator(this.gbxStatus, System.Windows.Forms.HelpNavigator.Topic);
            this.gbxStatus.Location = new System.Drawing.Point(536, 0);
            this.gbxStatus.Name = "gbxStatus";
            this.CNetHelpProvider.SetShowHelp(this.gbxStatus, true);
            this.gbxStatus.Size = new System.Drawing.Size(286, 71);
            this.gbxStatus.TabIndex = 3;
            this.gbxStatus.TabStop = false;
            this.gbxStatus.Text = "LCR Status";
            // 
            // lblStatus
            // 
            this.lblStatus.BorderStyle = System.Windows.Forms.BorderStyle.None;
            this.lblStatus.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.CNetHelpProvider.SetHelpKeyword(this.lblStatus, "EZCommand_Form_frmMain.htm#frmMain_lblStatus");
            this.CNetHelpProvider.SetHelpNavigator(this.lblStatus, System.Windows.Forms.HelpNavigator.Topic);
            this.lblStatus.Location = new System.Drawing.Point(6, 14);
            this.lblStatus.Multiline = true;
            this.lblStatus.Name = "lblStatus";
            this.lblStatus.ReadOnly = true;
            this.lblStatus.ScrollBars = System.Windows.Forms.ScrollBars.Vertical;
            this.CNetHelpProvider.SetShowHelp(this.lblStatus, true);
            this.lblStatus.Size = new System.Drawing.Size(277, 53);
            this.lblStatus.TabIndex = 0;
            // 
            // pbxLCRSwitch
            // 
            this.pbxLCRSwitch.Dock = System.Windows.Forms.DockStyle.Left;
            this.CNetHelpProvider.SetHelpKeyword(this.pbxLCRSwitch, "EZCommand_Form_frmMain.htm#frmMain_pbxLCRSwitch");
            this.CNetHelpProvider.SetHelpNavigator(this.pbxLCRSwitch, System.Windows.Forms.HelpNavigator.Topic);
            this.pbxLCRSwitch.Image = ((System.Drawing.Image)(resources.GetObject("pbxLCRSwitch.Image")));
            this.pbxLCRSwitch.InitialImage = null;
            this.pbxLCRSwitch.Location = new System.Drawing.Point(444, 0);
            this.pbxLCRSwitch.Name = "pbxLCRSwitch";
            this.CNetHelpProvider.SetShowHelp(this.pbxLCRSwitch, true);
            this.pbxLCRSwitch.Size = new System.Drawing.Size(92, 71);
            this.pbxLCRSwitch.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage;
            this.pbxLCRSwitch.TabIndex = 0;
            this.pbxLCRSwitch.TabStop = false;
            // 
            // gbxCommandIssue
            // 
            this.gbxCommandIssue.Controls.Add(this.btnRun);
            this.gbxCommandIssue.Controls.Add(this.btnStop);
            this.gbxCommandIssue.Controls.Add(this.btnSPrint);
            this.gbxCommandIssue.Controls.Add(this.btnPrint);
            this.gbxCommandIssue.Dock = System.Windows.Forms.DockStyle.Left;
            this.CNetHelpProvider.SetHelpKeyword(this.gbxCommandIssue, "EZCommand_Form_frmMain.htm#frmMain_gbxCommandIssue");
            this.CNetHelpProvider.SetHelpNavigator(this.gbxCommandIssue, System.Windows.Forms.HelpNavigator.Topic);
            this.gbxCommandIssue.Location = new System.Drawing.Point(291, 0);
            this.gbxCommandIssue.Name = "gbxCommandIssue";
            this.CNetHelpProvider.SetShowHelp(this.gbxCommandIssue, true);
            this.gbxCommandIssue.Size = new System.Drawing.Size(153, 71);
            this.gbxCommandIssue.TabIndex = 1;
            this.gbxCommandIssue.TabStop = false;
            this.gbxCommandIssue.Text = "Command Issue";
            // 
            // btnRun
            // 
            this.btnRun.Enabled = false;
            this.CNetHelpProvider.SetHelpKeyword(this.btnRun, "EZCommand_Form_frmMain.htm#frmMain_btnRun");
            this.CNetHelpProvider.SetHelpNavigator(this.btnRun, System.Windows.Forms.HelpNavigator.Topic);
            this.btnRun.Location = new System.Drawing.Point(12, 16);
            this.btnRun.Name = "btnRun";
            this.CNetHelpProvider.SetShowHelp(this.btnRun, true);
            this.btnRun.Size = new System.Drawing.Size(60, 23);
            this.btnRun.TabIndex = 0;
            this.btnRun.Text = "&RUN";
            this.btnRun.UseVisualStyleBackColor = true;
            this.btnRun.Click += new System.EventHandler(this.btnRun_Click);
            // 
            // btnStop
            // 
            this.btnStop.Enabled = false;
            this.CNetHelpProvider.SetHelpKeyword(this.btnStop, "EZCommand_Form_frmMain.htm#frmMain_btnStop");
            this.CNetHelpProvider.SetHelpNavigator(this.btnStop, System.Windows.Forms.HelpNavigator.Topic);
            this.btnStop.Location = new System.Drawing.Point(81, 16);
            this.btnStop.Name = "btnStop";
            this.CNetHelpProvider.SetShowHelp(this.btnStop, true);
            this.btnStop.Size = new System.Drawing.Size(60, 23);
            this.btnStop.TabIndex = 1;
            this.btnStop.Text = "ST&OP";
            this.btnStop.UseVisualStyleBackColor = true;
            this.btnStop.Click += new System.EventHandler(this.btnStop_Click);
            // 
            // btnSPrint
            // 
            this.btnSPrint.Enabled = false;
            this.CNetHelpProvider.SetHelpKeyword(this.btnSPrint, "EZCommand_Form_frmMain.htm#frmMain_btnSPrint");
            this.CNetHelpProvider.SetHelpNavigator(this.btnSPrint, System.Windows.Forms.HelpNavigator.Topic);
            this.btnSPrint.Location = new System.Drawing.Point(81, 44);
            this.btnSPrint.Name = "btnSPrint";
            this.CNetHelpProvider.SetShowHelp(this.btnSPrint, true);
            this.btnSPrint.Size = new System.Drawing.Size(60, 23);
            this.btnSPrint.TabIndex = 3;
            this.btnSPrint.Text = "S/PR&INT";
            this.btnSPrint.UseVisualStyleBackColor = true;
            this.btnSPrint.Click += new System.EventHandler(this.btnSPrint_Click);
            // 
            // btnPrint
            // 
            this.btnPrint.Enabled = false;
            this.CNetHelpProvider.SetHelpKeyword(this.btnPrint, "EZCommand_Form_frmMain.htm#frmMain_btnPrint");
            this.CNetHelpProvider.SetHelpNavigator(this.btnPrint, System.Windows.Forms.HelpNavigator.Topic);
            this.btnPrint.Location = new System.Drawing.Point(12, 44);
            this.btnPrint.Name = "btnPrint";
            this.CNetHelpProvider.SetShowHelp(this.btnPrint, true);
            this.btnPrint.Size = new System.Drawing.Size(60, 23);
            this.btnPrint.TabIndex = 2;
            this.btnPrint.Text = "&PRINT";
            this.btnPrint.UseVisualStyleBackColor = true;
            this.btnPrint.Click += new System.EventHandler(this.btnPrint_Click);
            // 
            // gbxLCRConnect
            // 
            this.gbxLCRConnect.Controls.Add(this.btnSearch);
            this.gbxLCRConnect.Controls.Add(this.btnLCRConnect);
            this.gbxLCRConnect.Controls.Add(this.lblNodeTo);
            this.gbxLCRConnect.Controls.Add(this.txtLCRNodeTo);
            this.gbxLCRConnect.Controls.Add(this.txtLCRNodeFrom);
            this.gbxLCRConnect.Controls.Add(this.txtLCRNode);
            this.gbxLCRConnect.Controls.Add(this.lblFindLCRNode);
            this.gbxLCRConnect.Controls.Add(this.lblConnectToLCRNode);
            this.gbxLCRConnect.Dock = System.Windows.Forms.DockStyle.Left;
            this.CNetHelpProvider.SetHelpKeyword(this.gbxLCRConnect, "EZCommand_Form_frmMain.htm#frmMain_gbxLCRConnect");
            this.CNetHelpProvider.SetHelpNavigator(this.gbxLCRConnect, System.Windows.Forms.HelpNavigator.Topic);
            this.gbxLCRConnect.Location = new System.Drawing.Point(0, 0);
            this.gbxLCRConnect.Name = "gbxLCRConnect";
            this.CNetHelpProvider.SetShowHelp(this.gbxLCRConnect, true);
            this.gbxLCRConnect.Size = new System.Drawing.Size(291, 71);
            this.gbxLCRConnect.TabIndex = 0;
            this.gbxLCRConnect.TabStop = false;
            this.gbxLCRConnect.Text = "Connect to LCR";
            // 
            // btnSearch
            // 
            this.CNetHelpProvider.SetHelpKeyword(this.btnSearch, "EZCommand_Form_frmMain.htm#frmMain_btnSearch");
            this.CNetHelpProvider.SetHelpNavigator(this.btnSearch, System.Windows.Forms.HelpNavigator.Topic);
            this.btnSearch.Location = new System.Drawing.Point(220, 44);
            this.btnSearch.Name = "btnSearch";
            this.CNetHelpProvider.SetShowHelp(this.btnSearch, true);
            this.btnSearch.Size = new System.Drawing.Size(60, 23);
            this.btnSearch.TabIndex = 4;
            this.btnSearch.Text = "Searc&h";
            this.btnSearch.UseVisualStyleBackColor = true;
            this.btnSearch.Click += new System.EventHandler(this.btnSearch_Click);
            // 
            // btnLCRConnect
            // 
            this.btnLCRConnect.Cursor = System.Windows.Forms.Cursors.Default;
            this.CNetHelpProvider.SetHelpKeyword(this.btnLCRConnect, "EZCommand_Form_frmMain.htm#frmMain_btnLCRConnect");
            this.CNetHelpProvider.SetHelpNavigator(this.btnLCRConnect, System.Windows.Forms.HelpNavigator.Topic);
            this.btnLCRConnect.Location = new System.Drawing.Point(196, 16);
            this.btnLCRConnect.Name = "btnLCRConnect";
            this.CNetHelpProvider.SetShowHelp(this.btnLCRConnect, true);
            this.btnLCRConnect.Size = new System.Drawing.Size(84, 23);
            this.btnLCRConnect.TabIndex = 1;
            this.btnLCRConnect.Text = "Co&nnect";
            this.btnLCRConnect.UseVisualStyleBackColor = true;
            this.btnLCRConnect.Click += new System.EventHandler(this.btnLCRConnect_Click);
            // 
            // lblNodeTo
            // 
            this.lblNodeTo.AutoSize = true;
            this.CNetHelpProvider.SetHelpKeyword(this.lblNodeTo, "EZCommand_Form_frmMain.htm#frmMain_lblNodeTo");
            this.CNetHelpProvider.SetHelpNavigator(this.lblNodeTo, System.Windows.Forms.HelpNavigator.Topic);
            this.lblNodeTo.Location = new System.Drawing.Point(156, 48);
            this.lblNodeTo.Name = "lblNodeTo";
            this.CNetHelpProvider.SetShowHelp(this.lblNodeTo, true);
            this.lblNodeTo.Size = new System.Drawing.Size(16, 13);
            this.lblNodeTo.TabIndex = 5;
            this.lblNodeTo.Text = "to";
            // 
            // txtLCRNodeTo
            // 
            this.CNetHelpProvider.SetHelpKeyword(this.txtLCRNodeTo, "EZCommand_Form_frmMain.htm#frmMain_txtLCRNodeTo");
            this.CNetHelpProvider.SetHelpNavigator(this.txtLCRNodeTo, System.Windows.Forms.HelpNavigator.Topic);
            this.txtLCRNodeTo.Location = new System.Drawing.Point(173, 45);
            this.txtLCRNodeTo.MaxLength = 3;
            this.txtLCRNodeTo.Name = "txtLCRNodeTo";
            this.CNetHelpProvider.SetShowHelp(this.txtLCRNodeTo, true);
            this.txtLCRNodeTo.Size = new System.Drawing.Size(39, 20);
            this.txtLCRNodeTo.TabIndex = 3;
            // 
            // txtLCRNodeFrom
            // 
            this.CNetHelpProvider.SetHelpKeyword(this.txtLCRNodeFrom, "EZCommand_Form_frmMain.htm#frmMain_txtLCRNodeFrom");
            this.CNetHelpProvider.SetHelpNavigator(this.txtLCRNodeFrom, System.Windows.Forms.HelpNavigator.Topic);
            this.txtLCRNodeFrom.Location = new System.Drawing.Point(116, 45);
            this.txtLCRNodeFrom.MaxLength = 3;
            this.txtLCRNodeFrom.Name = "txtLCRNodeFrom";
            this.CNetHelpProvider.SetShowHelp(this.txtLCRNodeFrom, true);
            this.txtLCRNodeFrom.Size = new System.Drawing.Size(39, 20);
            this.txtLCRNodeFrom.TabIndex = 2;
            // 
            // txtLCRNode
            // 
            this.CNetHelpProvider.SetHelpKeyword(this.txtLCRNode, "EZCommand_Form_frmMain.htm#frmMain_txtLCRNode");
            this.CNetHelpProvider.SetHelpNavigator(this.txtLCRNode, System.Windows.Forms.HelpNavigator.Topic);
            this.txtLCRNode.Location = new System.Drawing.Point(116, 17);
            this.txtLCRNode.MaxLength = 3;
            this.txtLCRNode.Name = "txtLCRNode";
            this.CNetHelpProvider.SetShowHelp(this.txtLCRNode, true);
            this.txtLCRNode.Size = new System.Drawing.Size(39, 20);
            this.txtLCRNode.TabIndex = 0;
            this.txtLCRNode.TextChanged += new System.EventHandler(this.txtLCRNode_TextChanged);
            // 
            // lblFindLCRNode
            // 
            this.lblFindLCRNode.AutoSize = true;
            this.CNetHelpProvider.SetHelpKeyword(this.lblFindLCRNode, "EZCommand_Form_frmMain.htm#frmMain_lblFindLCRNode");
            this.CNetHelpProvider.SetHelpNavigator(this.lblFindLCRNode, System.Windows.Forms.HelpNavigator.Topic);
            this.lblFindLCRNode.Location = new System.Drawing.Point(35, 48);
            this.lblFindLCRNode.Name = "lblFindLCRNode";
            this.CNetHelpProvider.SetShowHelp(this.lblFindLCRNode, true);
            this.lblFindLCRNode.Size = new System.Drawing.Size(83, 13);
            this.lblFindLCRNode.TabIndex = 1;
            this.lblFindLCRNode.Text = "Find LCR Node:";
            // 
            // lblConnectToLCRNode
            // 
            this.lblConnectToLCRNode.AutoSize = true;
            this.CNetHelpProvider.SetHelpKeyword(this.lblConnectToLCRNode, "EZCommand_Form_frmMain.htm#frmMain_lblConnectToLCRNode");
            this.CNetHelpProvider.SetHelpNavigator(this.lblConnectToLCRNode, System.Windows.Forms.HelpNavigator.Topic);
            this.lblConnectToLCRNode.Location = new System.Drawing.Point(-1, 21);
            this.lblConnectToLCRNode.Name = "lblConnectToLCRNode";
            this.CNetHelpProvider.SetShowHelp(this.lblConnectToLCRNode, true);
            this.lblConnectToLCRNode.Size = new System.Drawing.Size(119, 13);
            this.lblConnectToLCRNode.TabIndex = 0;
            this.lblConnectToLCRNode.Text = "Connect To LCR Node:";
            // 
            // frmMain
            // 
            this.CNetHelpProvider.HelpNamespace = "EZCommandHelp.chm";
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.ClientSize = new System.Drawing.Size(822, 695);
            this.Controls.Add(this.tabMain);
            this.Controls.Add(this.pnlBanner);
            this.Controls.Add(this.tbrMain);
            this.Controls.Add(this.sbrMain);
            this.Controls.Add(this.mnuMain);
            this.Controls.Add(this.mnuContext); 
            this.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D;
            this.CNetHelpProvider.SetHelpKeyword(this, "EZCommand_Form_frmMain.htm");
            this.CNetHelpProvider.SetHelpNavigator(this, System.Windows.Forms.HelpNavigator.Topic);
            this.Icon = ((System.Drawing.Icon)(resources.GetObject("$this.Icon")));
            this.MainMenuStrip = this.mnuMain;
            this.MaximizeBox = false;
            this.Name = "frmMain";
            this.CNetHelpProvider.SetShowHelp(this, true);
            this.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
            this.Text = "LectroCount EZCommand";
            this.sbrMain.ResumeLayout(false);
            this.sbrMain.PerformLayout();
            this.tabMain.ResumeLayout(false);
            this.tbpRegistration.ResumeLayout(false);
            this.tabRegistration.ResumeLayout(false);
            this.tbpPresetAndDelivery.ResumeLayout(false);
            this.tbpGeneralSetup.ResumeLayout(false);
            this.tbpSystemSetup.ResumeLayout(false);
            this.tbpCalibrationSetup.ResumeLayout(false);
            this.tbpDiagnostics.ResumeLayout(false);
            this.tbpSecurity.ResumeLayout(false);
            this.tbpDeliveryDisplay.ResumeLayout(false);
            this.tbpTicket.ResumeLayout(false);
            this.tbpPOSSettings.ResumeLayout(false);
            this.tabPOSSettings.ResumeLayout(false);
            this.tbpAllProductSettings.ResumeLayout(false);
            this.tbpProductSetup.ResumeLayout(false);
            this.tbpTax.ResumeLayout(false);
            this.tbpVolumeDiscount.ResumeLayout(false);
            this.tbpCashDiscount.ResumeLayout(false);
            this.tbpMiscellaneousCharges.ResumeLayout(false);
            this.tbpPriceUpdate.ResumeLayout(false);
            this.tbpFlashSoftware.ResumeLayout(false);
            this.tabFlashSoftware.ResumeLayout(false);
            this.tbpFlashLCRPlusPlus.ResumeLayout(false);
            this.tbpFlashLCR.ResumeLayout(false);
            this.tbpFlashLCR600.ResumeLayout(false);
            this.mnuMain.ResumeLayout(false);
            this.mnuMain.PerformLayout();
            this.tbrMain.ResumeLayout(false);
            this.tbrMain.PerformLayout();
            this.pnlBanner.ResumeLayout(false);
            this.gbxStatus.ResumeLayout(false);
            this.gbxStatus.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.pbxLCRSwitch)).EndInit();
            this.gbxCommandIssue.ResumeLayout(false);
            this.gbxLCRConnect.ResumeLayout(false);
            this.gbxLCRConnect.PerformLayout();
            this.ResumeLayout(false);
            this.PerformLayout();

        }                
        
         
    }         
}
