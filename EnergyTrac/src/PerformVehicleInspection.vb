Imports System.IO
Imports System.Management
Imports System.Data.SqlClient
Imports RenroRia
Imports EnergyTracSecurity

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class PerformVehicleInspection
    Inherits _Base

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The check on disposing keeps the container from being touched during finalization, and
        ' the Nothing check covers forms whose designer code created no container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base dispose runs on both paths, so the base form's resources are released even when
        ' there is no container.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers in other parts of this partial class attach through Handles
    ''' clauses; the fields stay Nothing until InitializeComponent assigns them.
    ''' </summary>
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents btnCancel As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnSave As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents lblVersion As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents lblCopyright As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents lblTruckID As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtTruckID As DevExpress.XtraEditors.TextEdit
    ''' <summary>
    ''' Each inspected item has its own CheckEdit, so adding an item means adding a field here and
    ''' placing the control in the designer.
    ''' </summary>
    Friend WithEvents chkAirCompressor As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkBatteryConnections As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkBodyCabDoors As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkBrakeAccessories As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkBrakes As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkClutch As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkDriveLine As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkNoDefects As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkWindows As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkWindshieldWipers As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkSteering As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkTachograph As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkTanks As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkTires As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkTransmission As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkUnloadingHosesPumps As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkWheelsRimsLugs As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkSprings As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkMudFlaps As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkOilPressure As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkPlacards As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkRadiator As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkRearEndAxleStuds As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkSafetyEquipment As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkMirrors As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkLightsReflectors As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkGauges As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkFrontAxle As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkFuelTanks As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkHeaterDefroster As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkHorn As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkEngine As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkExhaust As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkFuelLeak As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkOilLeak As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkCoolantLeak As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkFireExtinguisher As DevExpress.XtraEditors.CheckEdit
    ''' <summary>
    ''' The free-text comment sits beside the checkboxes so the form can record notes that no
    ''' checkbox covers.
    ''' </summary>
    Friend WithEvents txtComment As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblComment As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnClose As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents chkOther As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents btnUndo As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnHelp As DevExpress.XtraBars.BarLargeButtonItem

#Region "Instance Variables"

    ''' <summary>
    ''' These are Shared, so one stream and one writer are held by the class and seen by every open
    ''' inspection form, not by each instance.
    ''' </summary>
    Public Shared fileStream As FileStream
    Public Shared streamWriter As StreamWriter
    ''' <summary>
    ''' The Integer fields start at zero and the String fields start empty until code on the form
    ''' assigns them.
    ''' </summary>
    Dim intRecordCount As Integer
    Dim strErrMsg As String = ""
    ''' <summary>
    ''' Each form gets its own clsBeginDayProcedure instance, created when the form is constructed.
    ''' </summary>
    Private objBeginDayProcedure As New clsBeginDayProcedure
    Dim bitvalue As Integer
    Dim Coulmntext As String
    ''' <summary>
    ''' The save flag starts False for each new form.
    ''' </summary>
    Dim blnSave As Boolean = False
    ''' <summary>
    ''' The dataset is created empty per form instance, so tables added to it are not shared between
    ''' forms.
    ''' </summary>
    Dim dsVehicleInspection As DataSet = New DataSet

    Dim StrSignerType As String = ""
    Dim intloop As Integer
    ''' <summary>
    ''' This date flag starts True, unlike the save flag above.
    ''' </summary>
    Dim blnCheckDate As Boolean = True

#End Region

    ''' <summary>
    ''' InitializeComponent must run before any control field above is used, since those fields are
    ''' Nothing until it assigns them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
