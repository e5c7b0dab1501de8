Partial Class PerformVehicleInspection
    Inherits _Base

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar
        Me.btnSave = New DevExpress.XtraBars.BarLargeButtonItem
        Me.btnUndo = New DevExpress.XtraBars.BarLargeButtonItem
        Me.btnClose = New DevExpress.XtraBars.BarLargeButtonItem
        Me.btnHelp = New DevExpress.XtraBars.BarLargeButtonItem
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl
        Me.btnCancel = New DevExpress.XtraBars.BarLargeButtonItem
        Me.lblVersion = New DevExpress.XtraBars.BarStaticItem
        Me.lblCopyright = New DevExpress.XtraBars.BarStaticItem
        Me.lblTruckID = New DevExpress.XtraEditors.LabelControl
        Me.txtTruckID = New DevExpress.XtraEditors.TextEdit
        Me.chkNoDefects = New DevExpress.XtraEditors.CheckEdit
        Me.chkDriveLine = New DevExpress.XtraEditors.CheckEdit
        Me.chkClutch = New DevExpress.XtraEditors.CheckEdit
        Me.chkBrakes = New DevExpress.XtraEditors.CheckEdit
        Me.chkBrakeAccessories = New DevExpress.XtraEditors.CheckEdit
        Me.chkBodyCabDoors = New DevExpress.XtraEditors.CheckEdit
        Me.chkBatteryConnections = New DevExpress.XtraEditors.CheckEdit
        Me.chkAirCompressor = New DevExpress.XtraEditors.CheckEdit
        Me.chkEngine = New DevExpress.XtraEditors.CheckEdit
        Me.chkExhaust = New DevExpress.XtraEditors.CheckEdit
        Me.chkFuelLeak = New DevExpress.XtraEditors.CheckEdit
        Me.chkOilLeak = New DevExpress.XtraEditors.CheckEdit
        Me.chkCoolantLeak = New DevExpress.XtraEditors.CheckEdit
        Me.chkFireExtinguisher = New DevExpress.XtraEditors.CheckEdit
        Me.chkLightsReflectors = New DevExpress.XtraEditors.CheckEdit
        Me.chkGauges = New DevExpress.XtraEditors.CheckEdit
        Me.chkFrontAxle = New DevExpress.XtraEditors.CheckEdit
        Me.chkFuelTanks = New DevExpress.XtraEditors.CheckEdit
        Me.chkHeaterDefroster = New DevExpress.XtraEditors.CheckEdit
        Me.chkHorn = New DevExpress.XtraEditors.CheckEdit
        Me.chkMudFlaps = New DevExpress.XtraEditors.CheckEdit
        Me.chkOilPressure = New DevExpress.XtraEditors.CheckEdit
        Me.chkPlacards = New DevExpress.XtraEditors.CheckEdit
        Me.chkRadiator = New DevExpress.XtraEditors.CheckEdit
        Me.chkRearEndAxleStuds = New DevExpress.XtraEditors.CheckEdit
        Me.chkSafetyEquipment = New DevExpress.XtraEditors.CheckEdit
        Me.chkMirrors = New DevExpress.XtraEditors.CheckEdit
        Me.chkWindows = New DevExpress.XtraEditors.CheckEdit
        Me.chkWindshieldWipers = New DevExpress.XtraEditors.CheckEdit
        Me.chkSteering = New DevExpress.XtraEditors.CheckEdit
        Me.chkTachograph = New DevExpress.XtraEditors.CheckEdit
        Me.chkTanks = New DevExpress.XtraEditors.CheckEdit
        Me.chkTires = New DevExpress.XtraEditors.CheckEdit
        Me.chkTransmission = New DevExpress.XtraEditors.CheckEdit
        Me.chkUnloadingHosesPumps = New DevExpress.XtraEditors.CheckEdit
        Me.chkWheelsRimsLugs = New DevExpress.XtraEditors.CheckEdit
        Me.chkSprings = New DevExpress.XtraEditors.CheckEdit
        Me.txtComment = New DevExpress.XtraEditors.TextEdit
        Me.lblComment = New DevExpress.XtraEditors.LabelControl
        Me.chkOther = New DevExpress.XtraEditors.CheckEdit
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTruckID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkNoDefects.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDriveLine.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkClutch.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkBrakes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkBrakeAccessories.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkBodyCabDoors.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkBatteryConnections.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAirCompressor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkEngine.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkExhaust.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFuelLeak.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkOilLeak.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCoolantLeak.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFireExtinguisher.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkLightsReflectors.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkGauges.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFrontAxle.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFuelTanks.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkHeaterDefroster.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkHorn.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkMudFlaps.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkOilPressure.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPlacards.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkRadiator.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkRearEndAxleStuds.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkSafetyEquipment.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkMirrors.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkWindows.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkWindshieldWipers.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkSteering.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkTachograph.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkTanks.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkTires.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkTransmission.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkUnloadingHosesPumps.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkWheelsRimsLugs.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkSprings.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtComment.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkOther.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BarManager1
        '
        Me.BarManager1.AllowCustomization = False
        Me.BarManager1.AllowQuickCustomization = False
        Me.BarManager1.AllowShowToolbarsPopup = False
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnCancel, Me.btnSave, Me.lblVersion, Me.lblCopyright, Me.btnClose, Me.btnUndo, Me.btnHelp})
        Me.BarManager1.MaxItemId = 9
        '
        'Bar1
        '
        Me.Bar1.BarItemHorzIndent = 15
        Me.Bar1.BarItemVertIndent = 5
        Me.Bar1.BarName = "Tools"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnSave, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnUndo), New DevExpress.XtraBars.LinkPersistInfo(Me.btnClose, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnHelp)})
        Me.Bar1.OptionsBar.AllowQuickCustomization = False
        Me.Bar1.OptionsBar.DrawDragBorder = False
        Me.Bar1.OptionsBar.UseWholeRow = True
        Me.Bar1.Text = "Tools"
        '
        'btnSave
        '
        Me.btnSave.Caption = "Save/Print"
        Me.btnSave.Id = 1
        Me.btnSave.LargeGlyph = My.Resources.Resources.Save
        Me.btnSave.Name = "btnSave"
        '
        'btnUndo
        '
        Me.btnUndo.Caption = "Undo"
        Me.btnUndo.Id = 7
        Me.btnUndo.LargeGlyph = My.Resources.Resources.Undo
        Me.btnUndo.Name = "btnUndo"
        '
        'btnClose
        '
        Me.btnClose.Caption = "Close"
        Me.btnClose.Id = 6
        Me.btnClose.LargeGlyph = My.Resources.Resources.Close
        Me.btnClose.Name = "btnClose"
        '
        'btnHelp
        '
        Me.btnHelp.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.btnHelp.Glyph = My.Resources.Resources.Help
        Me.btnHelp.Id = 8
        Me.btnHelp.Name = "btnHelp"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(784, 71)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 527)
        Me.barDockControlBottom.Size = New System.Drawing.Size(784, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 71)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 456)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(784, 71)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 456)
        '
        'btnCancel
        '
        Me.btnCancel.Caption = "Cancel"
        Me.btnCancel.Id = 0
        Me.btnCancel.LargeGlyph = My.Resources.Resources.Cancel
        Me.btnCancel.Name = "btnCancel"
        '
        'lblVersion
        '
        Me.lblVersion.Border = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblVersion.Caption = "Energy Trac 4.0.1.101206"
        Me.lblVersion.Id = 3
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'lblCopyright
        '
        Me.lblCopyright.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.lblCopyright.Border = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblCopyright.Caption = "© Northwind Systems, a Fabrikam company"
        Me.lblCopyright.Id = 4
        Me.lblCopyright.Name = "lblCopyright"
        Me.lblCopyright.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'lblTruckID
        '
        Me.lblTruckID.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.lblTruckID.Location = New System.Drawing.Point(27, 486)
        Me.lblTruckID.Name = "lblTruckID"
        Me.lblTruckID.Size = New System.Drawing.Size(64, 21)
        Me.lblTruckID.TabIndex = 41
        Me.lblTruckID.Text = "Truck ID"
        '
        'txtTruckID
        '
        Me.txtTruckID.EditValue = ""
        Me.txtTruckID.Location = New System.Drawing.Point(97, 483)
        Me.txtTruckID.MenuManager = Me.BarManager1
        Me.txtTruckID.Name = "txtTruckID"
        Me.txtTruckID.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.txtTruckID.Properties.Appearance.ForeColor = System.Drawing.Color.DimGray
        Me.txtTruckID.Properties.Appearance.Options.UseFont = True
        Me.txtTruckID.Properties.Appearance.Options.UseForeColor = True
        Me.txtTruckID.Properties.AutoHeight = False
        Me.txtTruckID.Properties.MaxLength = 10
        Me.txtTruckID.Size = New System.Drawing.Size(65, 27)
        Me.txtTruckID.TabIndex = 38
        Me.txtTruckID.Tag = "truckID"
        '
        'chkNoDefects
        '
        Me.chkNoDefects.Location = New System.Drawing.Point(334, 84)
        Me.chkNoDefects.MenuManager = Me.BarManager1
        Me.chkNoDefects.Name = "chkNoDefects"
        Me.chkNoDefects.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.chkNoDefects.Properties.Appearance.Options.UseFont = True
        Me.chkNoDefects.Properties.AutoHeight = False
        Me.chkNoDefects.Properties.Caption = "No Defects"
        Me.chkNoDefects.Size = New System.Drawing.Size(122, 27)
        Me.chkNoDefects.TabIndex = 0
        Me.chkNoDefects.Tag = "no_defect"
        '
        'chkDriveLine
        '
        Me.chkDriveLine.Location = New System.Drawing.Point(10, 331)
        Me.chkDriveLine.MenuManager = Me.BarManager1
        Me.chkDriveLine.Name = "chkDriveLine"
        Me.chkDriveLine.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.chkDriveLine.Properties.Appearance.Options.UseFont = True
        Me.chkDriveLine.Properties.AutoHeight = False
        Me.chkDriveLine.Properties.Caption = "Drive Line"
        Me.chkDriveLine.Size = New System.Drawing.Size(195, 27)
        Me.chkDriveLine.TabIndex = 7
        Me.chkDriveLine.Tag = "driveline"
        '
        'chkClutch
        '
        Me.chkClutch.Location = New System.Drawing.Point(10, 297)
        Me.chkClutch.MenuManager = Me.BarManager1
        Me.chkClutch.Name = "chkClutch"
        Me.chkClutch.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.chkClutch.Properties.Appearance.Options.UseFont = True
        Me.chkClutch.Properties.AutoHeight = False
        Me.chkClutch.Properties.Caption = "Clutch"
        Me.chkClutch.Size = New System.Drawing.Size(195, 27)
        Me.chkClutch.TabIndex = 6
        Me.chkClutch.Tag = "clutch"
        '
        'chkBrakes
        '
        Me.chkBrakes.Location = New System.Drawing.Point(10, 263)
        Me.chkBrakes.MenuManager = Me.BarManager1
        Me.chkBrakes.Name = "chkBrakes"
        Me.chkBrakes.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.chkBrakes.Properties.Appearance.Options.UseFont = True
        Me.chkBrakes.Properties.AutoHeight = False
        Me.chkBrakes.Properties.Caption = "Brakes"
        Me.chkBrakes.Size = New System.Drawing.Size(195, 27)
        Me.chkBrakes.TabIndex = 5
        Me.chkBrakes.Tag = "brake"
        '
        'chkBrakeAccessories
        '
        Me.chkBrakeAccessories.Location = New System.Drawing.Point(10, 229)
        Me.chkBrakeAccessories.MenuManager = Me.BarManager1
        Me.chkBrakeAccessories.Name = "chkBrakeAccessories"
        Me.chkBrakeAccessories.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.chkBrakeAccessories.Properties.Appearance.Options.UseFont = True
        Me.chkBrakeAccessories.Properties.AutoHeight = False
        Me.chkBrakeAccessories.Properties.Caption = "Brake Accessories"
        Me.chkBrakeAccessories.Size = New System.Drawing.Size(195, 27)
        Me.chkBrakeAccessories.TabIndex = 4
        Me.chkBrakeAccessories.Tag = "brakeacces"
        '
        'chkBodyCabDoors
        '
        Me.chkBodyCabDoors.Location = New System.Drawing.Point(10, 195)
        Me.chkBodyCabDoors.MenuManager = Me.BarManager1
        Me.chkBodyCabDoors.Name = "chkBodyCabDoors"
        Me.chkBodyCabDoors.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.chkBodyCabDoors.Properties.Appearance.Options.UseFont = True
        Me.chkBodyCabDoors.Properties.AutoHeight = False
        Me.chkBodyCabDoors.Properties.Caption = "Body/Cab/Doors"
        Me.chkBodyCabDoors.Size = New System.Drawing.Size(195, 27)
        Me.chkBodyCabDoors.TabIndex = 3
        Me.chkBodyCabDoors.Tag = "body"
        '
        'chkBatteryConnections
        '
        Me.chkBatteryConnections.Location = New System.Drawing.Point(10, 161)
        Me.chkBatteryConnections.MenuManager = Me.BarManager1
        Me.chkBatteryConnections.Name = "chkBatteryConnections"
        Me.chkBatteryConnections.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.chkBatteryConnections.Properties.Appearance.Options.UseFont = True
        Me.chkBatteryConnections.Properties.AutoHeight = False
        Me.chkBatteryConnections.Properties.Caption = "Battery && Connections"
        Me.chkBatteryConnections.Size = New System.Drawing.Size(195, 27)
        Me.chkBatteryConnections.TabIndex = 2
        Me.chkBatteryConnections.Tag = "battery"
        '
        'chkAirCompressor
        '
        Me.chkAirCompressor.Location = New System.Drawing.Point(10, 127)
        Me.chkAirCompressor.MenuManager = Me.BarManager1
        Me.chkAirCompressor.Name = "chkAirCompressor"
        Me.chkAirCompressor.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkAirCompressor.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.chkAirCompressor.Properties.Appearance.Options.UseBackColor = True
        Me.chkAirCompressor.Properties.Appearance.Options.UseFont = True
        Me.chkAirCompressor.Properties.AutoHeight = False
        Me.chkAirCompressor.Properties.Caption = "Air Compressor && Lines"
        Me.chkAirCompressor.Size = New System.Drawing.Size(195, 27)
        Me.chkAirCompressor.TabIndex = 1
        Me.chkAirCompressor.Tag = "air_comp"
        '
        'chkEngine
        '
        Me.chkEngine.Location = New System.Drawing.Point(10, 365)
        Me.chkEngine.MenuManager = Me.BarManager1
        Me.chkEngine.Name = "chkEngine"
        Me.chkEngine.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.chkEngine.Properties.Appearance.Options.UseFont = True
        Me.chkEngine.Properties.AutoHeight = False
        Me.chkEngine.Properties.Caption = "Engine"
        Me.chkEngine.Size = New System.Drawing.Size(195, 27)
        Me.chkEngine.TabIndex = 8
        Me.chkEngine.Tag = "engine"
        '
        'chkExhaust
        '
        Me.chkExhaust.Location = New System.Drawing.Point(10, 399)
        Me.chkExhaust.MenuManager = Me.BarManager1
        Me.chkExhaust.Name = "chkExhaust"
        Me.chkExhaust.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.chkExhaust.Properties.Appearance.Options.UseFont = True
        Me.chkExhaust.Properties.AutoHeight = False
        Me.chkExhaust.Properties.Caption = "Exhaust"
        Me.chkExhaust.Size = New System.Drawing.Size(195, 27)
        Me.chkExhaust.TabIndex = 9
        Me.chkExhaust.Tag = "exhaust"
        '
        'chkFuelLeak
        '
        Me.chkFuelLeak.Location = New System.Drawing.Point(10, 433)
        Me.chkFuelLeak.MenuManager = Me.BarManager1
        Me.chkFuelLeak.Name = "chkFuelLeak"
        Me.chkFuelLeak.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.chkFuelLeak.Properties.Appearance.Options.UseFont = True
        Me.chkFuelLeak.Properties.AutoHeight = False
        Me.chkFuelLeak.Properties.Caption = "Fuel Leak"
        Me.chkFuelLeak.Size = New System.Drawing.Size(195, 27)
        Me.chkFuelLeak.TabIndex = 10
        Me.chkFuelLeak.Tag = "fuel_leak"
        '
        'chkOilLeak
        '
        Me.chkOilLeak.Location = New System.Drawing.Point(218, 127)
        Me.chkOilLeak.MenuManager = Me.BarManager1
        Me.chkOilLeak.Name = "chkOilLeak"
        Me.chkOilLeak.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.chkOilLeak.Properties.Appearance.Options.UseFont = True
        Me.chkOilLeak.Properties.AutoHeight = False
        Me.chkOilLeak.Properties.Caption = "Oil Leak"
        Me.chkOilLeak.Size = New System.Drawing.Size(162, 27)
        Me.chkOilLeak.TabIndex = 11
        Me.chkOilLeak.Tag = "oil_Leak"
        '
        'chkCoolantLeak
        '
        Me.chkCoolantLeak.Location = New System.Drawing.Point(218, 161)
        Me.chkCoolantLeak.MenuManager = Me.BarManager1
        Me.chkCoolantLeak.Name = "chkCoolantLeak"
        Me.chkCoolantLeak.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.chkCoolantLeak.Properties.Appearance.Options.UseFont = True
        Me.chkCoolantLeak.Properties.AutoHeight = False
        Me.chkCoolantLeak.Properties.Caption = "Coolant Leak"
        Me.chkCoolantLeak.Size = New System.Drawing.Size(162, 27)
        Me.chkCoolantLeak.TabIndex = 12
        Me.chkCoolantLeak.Tag = "coolant"
        '
        'chkFireExtinguisher
        '
        Me.chkFireExtinguisher.Location = New System.Drawing.Point(218, 195)
        Me.chkFireExtinguisher.MenuManager = Me.BarManager1
        Me.chkFireExtinguisher.Name = "chkFireExtinguisher"
        Me.chkFireExtinguisher.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.chkFireExtinguisher.Properties.Appearance.Options.UseFont = True
        Me.chkFireExtinguisher.Properties.AutoHeight = False
        Me.chkFireExtinguisher.Properties.Caption = "Fire Extinguisher"
        Me.chkFireExtinguisher.Size = New System.Drawing.Size(162, 27)
        Me.chkFireExtinguisher.TabIndex = 13
        Me.chkFireExtinguisher.Tag = "fire_ext"
        '
        'chkLightsReflectors
        '
        Me.chkLightsReflectors.Location = New System.Drawing.Point(218, 365)
        Me.chkLightsReflectors.MenuManager = Me.BarManager1
        Me.chkLightsReflectors.Name = "chkLightsReflectors"
        Me.chkLightsReflectors.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.chkLightsReflectors.Properties.Appearance.Options.UseFont = True
        Me.chkLightsReflectors.Properties.AutoHeight = False
        Me.chkLightsReflectors.Properties.Caption = "Lights/Reflectors"
        Me.chkLightsReflectors.Size = New System.Drawing.Size(162, 27)
        Me.chkLightsReflectors.TabIndex = 18
        Me.chkLightsReflectors.Tag = "lights"
        '
        'chkGauges
        '
        Me.chkGauges.Location = New System.Drawing.Point(218, 399)
        Me.chkGauges.MenuManager = Me.BarManager1
        Me.chkGauges.Name = "chkGauges"
        Me.chkGauges.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.chkGauges.Properties.Appearance.Options.UseFont = True
        Me.chkGauges.Properties.AutoHeight = False
        Me.chkGauges.Properties.Caption = "Gauges"
        Me.chkGauges.Size = New System.Drawing.Size(162, 27)
        Me.chkGauges.TabIndex = 19
        Me.chkGauges.Tag = "gauges"
        '
        'chkFrontAxle
        '
        Me.chkFrontAxle.Location = New System.Drawing.Point(218, 229)
        Me.chkFrontAxle.MenuManager = Me.BarManager1
        Me.chkFrontAxle.Name = "chkFrontAxle"
        Me.chkFrontAxle.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.chkFrontAxle.Properties.Appearance.Options.UseFont = True
        Me.chkFrontAxle.Properties.AutoHeight = False
        Me.chkFrontAxle.Properties.Caption = "Front Axle"
        Me.chkFrontAxle.Size = New System.Drawing.Size(162, 27)
        Me.chkFrontAxle.TabIndex = 14
        Me.chkFrontAxle.Tag = "faxle"
        '
        'chkFuelTanks
        '
        Me.chkFuelTanks.Location = New System.Drawing.Point(218, 263)
        Me.chkFuelTanks.MenuManager = Me.BarManager1
        Me.chkFuelTanks.Name = "chkFuelTanks"
        Me.chkFuelTanks.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.chkFuelTanks.Properties.Appearance.Options.UseFont = True
        Me.chkFuelTanks.Properties.AutoHeight = False
        Me.chkFuelTanks.Properties.Caption = "Fuel Tanks"
        Me.chkFuelTanks.Size = New System.Drawing.Size(162, 27)
        Me.chkFuelTanks.TabIndex = 15
        Me.chkFuelTanks.Tag = "fuel_tanks"
        '
        'chkHeaterDefroster
        '
        Me.chkHeaterDefroster.Location = New System.Drawing.Point(218, 297)
        Me.chkHeaterDefroster.MenuManager = Me.BarManager1
        Me.chkHeaterDefroster.Name = "chkHeaterDefroster"
        Me.chkHeaterDefroster.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.chkHeaterDefroster.Properties.Appearance.Options.UseFont = True
        Me.chkHeaterDefroster.Properties.AutoHeight = False
        Me.chkHeaterDefroster.Properties.Caption = "Heater/Defroster"
        Me.chkHeaterDefroster.Size = New System.Drawing.Size(162, 27)
        Me.chkHeaterDefroster.TabIndex = 16
        Me.chkHeaterDefroster.Tag = "heater"
        '
        'chkHorn
        '
        Me.chkHorn.Location = New System.Drawing.Point(218, 331)
        Me.chkHorn.MenuManager = Me.BarManager1
        Me.chkHorn.Name = "chkHorn"
        Me.chkHorn.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.chkHorn.Properties.Appearance.Options.UseFont = True
        Me.chkHorn.Properties.AutoHeight = False
        Me.chkHorn.Properties.Caption = "Horn"
        Me.chkHorn.Size = New System.Drawing.Size(162, 27)
        Me.chkHorn.TabIndex = 17
        Me.chkHorn.Tag = "horn"
        '
        'chkMudFlaps
        '
        Me.chkMudFlaps.Location = New System.Drawing.Point(388, 127)
        Me.chkMudFlaps.MenuManager = Me.BarManager1
        Me.chkMudFlaps.Name = "chkMudFlaps"
        Me.chkMudFlaps.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.chkMudFlaps.Properties.Appearance.Options.UseFont = True
        Me.chkMudFlaps.Properties.AutoHeight = False
        Me.chkMudFlaps.Properties.Caption = "Mud Flaps"
        Me.chkMudFlaps.Size = New System.Drawing.Size(184, 27)
        Me.chkMudFlaps.TabIndex = 21
        Me.chkMudFlaps.Tag = "mud_flaps"
        '
        'chkOilPressure
        '
        Me.chkOilPressure.Location = New System.Drawing.Point(388, 161)
        Me.chkOilPressure.MenuManager = Me.BarManager1
        Me.chkOilPressure.Name = "chkOilPressure"
        Me.chkOilPressure.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.chkOilPressure.Properties.Appearance.Options.UseFont = True
        Me.chkOilPressure.Properties.AutoHeight = False
        Me.chkOilPressure.Properties.Caption = "Oil Pressure"
        Me.chkOilPressure.Size = New System.Drawing.Size(184, 27)
        Me.chkOilPressure.TabIndex = 22
        Me.chkOilPressure.Tag = "oil_press"
        '
        'chkPlacards
        '
        Me.chkPlacards.Location = New System.Drawing.Point(388, 195)
        Me.chkPlacards.MenuManager = Me.BarManager1
        Me.chkPlacards.Name = "chkPlacards"
        Me.chkPlacards.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.chkPlacards.Properties.Appearance.Options.UseFont = True
        Me.chkPlacards.Properties.AutoHeight = False
        Me.chkPlacards.Properties.Caption = "Placards"
        Me.chkPlacards.Size = New System.Drawing.Size(184, 27)
        Me.chkPlacards.TabIndex = 23
        Me.chkPlacards.Tag = "placards"
        '
        'chkRadiator
        '
        Me.chkRadiator.Location = New System.Drawing.Point(388, 229)
        Me.chkRadiator.MenuManager = Me.BarManager1
        Me.chkRadiator.Name = "chkRadiator"
        Me.chkRadiator.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.chkRadiator.Properties.Appearance.Options.UseFont = True
        Me.chkRadiator.Properties.AutoHeight = False
        Me.chkRadiator.Properties.Caption = "Radiator"
        Me.chkRadiator.Size = New System.Drawing.Size(184, 27)
        Me.chkRadiator.TabIndex = 24
        Me.chkRadiator.Tag = "radiator"
        '
        'chkRearEndAxleStuds
        '
        Me.chkRearEndAxleStuds.Location = New System.Drawing.Point(388, 263)
        Me.chkRearEndAxleStuds.MenuManager = Me.BarManager1
        Me.chkRearEndAxleStuds.Name = "chkRearEndAxleStuds"
        Me.chkRearEndAxleStuds.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.chkRearEndAxleStuds.Properties.Appearance.Options.UseFont = True
        Me.chkRearEndAxleStuds.Properties.AutoHeight = False
        Me.chkRearEndAxleStuds.Properties.Caption = "Rear End/Axle Studs"
        Me.chkRearEndAxleStuds.Size = New System.Drawing.Size(184, 27)
        Me.chkRearEndAxleStuds.TabIndex = 25
        Me.chkRearEndAxleStuds.Tag = "rear_end"
        '
        'chkSafetyEquipment
        '
        Me.chkSafetyEquipment.Location = New System.Drawing.Point(388, 297)
        Me.chkSafetyEquipment.MenuManager = Me.BarManager1
        Me.chkSafetyEquipment.Name = "chkSafetyEquipment"
        Me.chkSafetyEquipment.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.chkSafetyEquipment.Properties.Appearance.Options.UseFont = True
        Me.chkSafetyEquipment.Properties.AutoHeight = False
        Me.chkSafetyEquipment.Properties.Caption = "Safety Equipment"
        Me.chkSafetyEquipment.Size = New System.Drawing.Size(184, 27)
        Me.chkSafetyEquipment.TabIndex = 26
        Me.chkSafetyEquipment.Tag = "safety"
        '
        'chkMirrors
        '
        Me.chkMirrors.Location = New System.Drawing.Point(218, 433)
        Me.chkMirrors.MenuManager = Me.BarManager1
        Me.chkMirrors.Name = "chkMirrors"
        Me.chkMirrors.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.chkMirrors.Properties.Appearance.Options.UseFont = True
        Me.chkMirrors.Properties.AutoHeight = False
        Me.chkMirrors.Properties.Caption = "Mirrors"
        Me.chkMirrors.Size = New System.Drawing.Size(162, 27)
        Me.chkMirrors.TabIndex = 20
        Me.chkMirrors.Tag = "mirrors"
        '
        'chkWindows
        '
        Me.chkWindows.Location = New System.Drawing.Point(581, 263)
        Me.chkWindows.MenuManager = Me.BarManager1
        Me.chkWindows.Name = "chkWindows"
        Me.chkWindows.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.chkWindows.Properties.Appearance.Options.UseFont = True
        Me.chkWindows.Properties.AutoHeight = False
        Me.chkWindows.Properties.Caption = "Windows"
        Me.chkWindows.Size = New System.Drawing.Size(195, 27)
        Me.chkWindows.TabIndex = 35
        Me.chkWindows.Tag = "windows"
        '
        'chkWindshieldWipers
        '
        Me.chkWindshieldWipers.Location = New System.Drawing.Point(581, 297)
        Me.chkWindshieldWipers.MenuManager = Me.BarManager1
        Me.chkWindshieldWipers.Name = "chkWindshieldWipers"
        Me.chkWindshieldWipers.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.chkWindshieldWipers.Properties.Appearance.Options.UseFont = True
        Me.chkWindshieldWipers.Properties.AutoHeight = False
        Me.chkWindshieldWipers.Properties.Caption = "Windshield Wipers"
        Me.chkWindshieldWipers.Size = New System.Drawing.Size(195, 27)
        Me.chkWindshieldWipers.TabIndex = 36
        Me.chkWindshieldWipers.Tag = "wipers"
        '
        'chkSteering
        '
        Me.chkSteering.Location = New System.Drawing.Point(388, 365)
        Me.chkSteering.MenuManager = Me.BarManager1
        Me.chkSteering.Name = "chkSteering"
        Me.chkSteering.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.chkSteering.Properties.Appearance.Options.UseFont = True
        Me.chkSteering.Properties.AutoHeight = False
        Me.chkSteering.Properties.Caption = "Steering"
        Me.chkSteering.Size = New System.Drawing.Size(184, 27)
        Me.chkSteering.TabIndex = 28
        Me.chkSteering.Tag = "steering"
        '
        'chkTachograph
        '
        Me.chkTachograph.Location = New System.Drawing.Point(388, 399)
        Me.chkTachograph.MenuManager = Me.BarManager1
        Me.chkTachograph.Name = "chkTachograph"
        Me.chkTachograph.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.chkTachograph.Properties.Appearance.Options.UseFont = True
        Me.chkTachograph.Properties.AutoHeight = False
        Me.chkTachograph.Properties.Caption = "Tachograph"
        Me.chkTachograph.Size = New System.Drawing.Size(184, 27)
        Me.chkTachograph.TabIndex = 29
        Me.chkTachograph.Tag = "tachograph"
        '
        'chkTanks
        '
        Me.chkTanks.Location = New System.Drawing.Point(388, 433)
        Me.chkTanks.MenuManager = Me.BarManager1
        Me.chkTanks.Name = "chkTanks"
        Me.chkTanks.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.chkTanks.Properties.Appearance.Options.UseFont = True
        Me.chkTanks.Properties.AutoHeight = False
        Me.chkTanks.Properties.Caption = "Tanks"
        Me.chkTanks.Size = New System.Drawing.Size(184, 27)
        Me.chkTanks.TabIndex = 30
        Me.chkTanks.Tag = "tanks"
        '
        'chkTires
        '
        Me.chkTires.Location = New System.Drawing.Point(581, 127)
        Me.chkTires.MenuManager = Me.BarManager1
        Me.chkTires.Name = "chkTires"
        Me.chkTires.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.chkTires.Properties.Appearance.Options.UseFont = True
        Me.chkTires.Properties.AutoHeight = False
        Me.chkTires.Properties.Caption = "Tires"
        Me.chkTires.Size = New System.Drawing.Size(195, 27)
        Me.chkTires.TabIndex = 31
        Me.chkTires.Tag = "tires"
        '
        'chkTransmission
        '
        Me.chkTransmission.Location = New System.Drawing.Point(581, 161)
        Me.chkTransmission.MenuManager = Me.BarManager1
        Me.chkTransmission.Name = "chkTransmission"
        Me.chkTransmission.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.chkTransmission.Properties.Appearance.Options.UseFont = True
        Me.chkTransmission.Properties.AutoHeight = False
        Me.chkTransmission.Properties.Caption = "Transmission"
        Me.chkTransmission.Size = New System.Drawing.Size(195, 27)
        Me.chkTransmission.TabIndex = 32
        Me.chkTransmission.Tag = "transmisn"
        '
        'chkUnloadingHosesPumps
        '
        Me.chkUnloadingHosesPumps.Location = New System.Drawing.Point(581, 195)
        Me.chkUnloadingHosesPumps.MenuManager = Me.BarManager1
        Me.chkUnloadingHosesPumps.Name = "chkUnloadingHosesPumps"
        Me.chkUnloadingHosesPumps.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.chkUnloadingHosesPumps.Properties.Appearance.Options.UseFont = True
        Me.chkUnloadingHosesPumps.Properties.AutoHeight = False
        Me.chkUnloadingHosesPumps.Properties.Caption = "Unloading Hoses/Pumps"
        Me.chkUnloadingHosesPumps.Size = New System.Drawing.Size(199, 27)
        Me.chkUnloadingHosesPumps.TabIndex = 33
        Me.chkUnloadingHosesPumps.Tag = "hoses"
        '
        'chkWheelsRimsLugs
        '
        Me.chkWheelsRimsLugs.Location = New System.Drawing.Point(581, 229)
        Me.chkWheelsRimsLugs.MenuManager = Me.BarManager1
        Me.chkWheelsRimsLugs.Name = "chkWheelsRimsLugs"
        Me.chkWheelsRimsLugs.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.chkWheelsRimsLugs.Properties.Appearance.Options.UseFont = True
        Me.chkWheelsRimsLugs.Properties.AutoHeight = False
        Me.chkWheelsRimsLugs.Properties.Caption = "Wheels/Rims/Lugs"
        Me.chkWheelsRimsLugs.Size = New System.Drawing.Size(195, 27)
        Me.chkWheelsRimsLugs.TabIndex = 34
        Me.chkWheelsRimsLugs.Tag = "wheels"
        '
        'chkSprings
        '
        Me.chkSprings.Location = New System.Drawing.Point(388, 331)
        Me.chkSprings.MenuManager = Me.BarManager1
        Me.chkSprings.Name = "chkSprings"
        Me.chkSprings.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.chkSprings.Properties.Appearance.Options.UseFont = True
        Me.chkSprings.Properties.AutoHeight = False
        Me.chkSprings.Properties.Caption = "Springs"
        Me.chkSprings.Size = New System.Drawing.Size(184, 27)
        Me.chkSprings.TabIndex = 27
        Me.chkSprings.Tag = "springs"
        '
        'txtComment
        '
        Me.txtComment.EditValue = ""
        Me.txtComment.Location = New System.Drawing.Point(257, 483)
        Me.txtComment.MenuManager = Me.BarManager1
        Me.txtComment.Name = "txtComment"
        Me.txtComment.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.txtComment.Properties.Appearance.ForeColor = System.Drawing.Color.DimGray
        Me.txtComment.Properties.Appearance.Options.UseFont = True
        Me.txtComment.Properties.Appearance.Options.UseForeColor = True
        Me.txtComment.Properties.AutoHeight = False
        Me.txtComment.Size = New System.Drawing.Size(509, 27)
        Me.txtComment.TabIndex = 39
        Me.txtComment.Tag = "remarks"
        '
        'lblComment
        '
        Me.lblComment.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.lblComment.Location = New System.Drawing.Point(172, 486)
        Me.lblComment.Name = "lblComment"
        Me.lblComment.Size = New System.Drawing.Size(79, 21)
        Me.lblComment.TabIndex = 103
        Me.lblComment.Text = "Comments"
        '
        'chkOther
        '
        Me.chkOther.Location = New System.Drawing.Point(581, 331)
        Me.chkOther.MenuManager = Me.BarManager1
        Me.chkOther.Name = "chkOther"
        Me.chkOther.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.chkOther.Properties.Appearance.Options.UseFont = True
        Me.chkOther.Properties.AutoHeight = False
        Me.chkOther.Properties.Caption = "Other"
        Me.chkOther.Size = New System.Drawing.Size(195, 27)
        Me.chkOther.TabIndex = 37
        Me.chkOther.Tag = "other"
        '
        'PerformVehicleInspection
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 527)
        Me.Controls.Add(Me.chkOther)
        Me.Controls.Add(Me.txtComment)
        Me.Controls.Add(Me.lblComment)
        Me.Controls.Add(Me.chkWindows)
        Me.Controls.Add(Me.chkWindshieldWipers)
        Me.Controls.Add(Me.chkSteering)
        Me.Controls.Add(Me.chkTachograph)
        Me.Controls.Add(Me.chkTanks)
        Me.Controls.Add(Me.chkTires)
        Me.Controls.Add(Me.chkTransmission)
        Me.Controls.Add(Me.chkUnloadingHosesPumps)
        Me.Controls.Add(Me.chkWheelsRimsLugs)
        Me.Controls.Add(Me.chkSprings)
        Me.Controls.Add(Me.chkMudFlaps)
        Me.Controls.Add(Me.chkOilPressure)
        Me.Controls.Add(Me.chkPlacards)
        Me.Controls.Add(Me.chkRadiator)
        Me.Controls.Add(Me.chkRearEndAxleStuds)
        Me.Controls.Add(Me.chkSafetyEquipment)
        Me.Controls.Add(Me.chkMirrors)
        Me.Controls.Add(Me.chkLightsReflectors)
        Me.Controls.Add(Me.chkGauges)
        Me.Controls.Add(Me.chkFrontAxle)
        Me.Controls.Add(Me.chkFuelTanks)
        Me.Controls.Add(Me.chkHeaterDefroster)
        Me.Controls.Add(Me.chkHorn)
        Me.Controls.Add(Me.chkEngine)
        Me.Controls.Add(Me.chkExhaust)
        Me.Controls.Add(Me.chkFuelLeak)
        Me.Controls.Add(Me.chkOilLeak)
        Me.Controls.Add(Me.chkCoolantLeak)
        Me.Controls.Add(Me.chkFireExtinguisher)
        Me.Controls.Add(Me.chkAirCompressor)
        Me.Controls.Add(Me.chkBatteryConnections)
        Me.Controls.Add(Me.chkBodyCabDoors)
        Me.Controls.Add(Me.chkBrakeAccessories)
        Me.Controls.Add(Me.chkBrakes)
        Me.Controls.Add(Me.chkClutch)
        Me.Controls.Add(Me.chkDriveLine)
        Me.Controls.Add(Me.chkNoDefects)
        Me.Controls.Add(Me.txtTruckID)
        Me.Controls.Add(Me.lblTruckID)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.KeyPreview = True
        LookAndFeel.SkinName = "Dashboard Blue"
        LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "PerformVehicleInspection"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Vehicle Inspection"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTruckID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkNoDefects.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDriveLine.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkClutch.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkBrakes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkBrakeAccessories.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkBodyCabDoors.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkBatteryConnections.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAirCompressor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkEngine.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkExhaust.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFuelLeak.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkOilLeak.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCoolantLeak.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFireExtinguisher.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkLightsReflectors.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkGauges.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFrontAxle.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFuelTanks.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkHeaterDefroster.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkHorn.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkMudFlaps.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkOilPressure.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPlacards.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkRadiator.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkRearEndAxleStuds.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSafetyEquipment.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkMirrors.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkWindows.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkWindshieldWipers.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSteering.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTachograph.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTanks.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTires.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTransmission.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkUnloadingHosesPumps.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkWheelsRimsLugs.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSprings.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtComment.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkOther.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
