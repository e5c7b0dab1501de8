' Holds the designer-side declarations for the InvoiceMeter form, which derives from _Base. These
' cover its toolbar, gasoline and distillate entry fields with pictures and summaries, command
' buttons, message labels and an MSComm serial control. A large set of Shared fields holds
' meter-communication and printing state that every instance and any code naming the class can
' see. Kernel32 imports allow a native library to be loaded and its entry points found at run
' time. The constructor builds the controls, and Dispose releases the component container before
' handing off to the base form.
Option Explicit On

Imports DevExpress.XtraReports.UI
Imports RenroRia
Imports System.IO


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class InvoiceMeter
    Inherits _Base

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers elsewhere in this partial class attach with Handles clauses, and
    ''' Friend exposes each control to the rest of the assembly.
    ''' </summary>
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents btnClose As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnSave As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents lblGasoline As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtGasoline As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnUndo As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents txtDistillate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblDistillate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents picGasoline As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents lblDistillatePicture As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblGasolinePicture As DevExpress.XtraEditors.LabelControl
    Friend WithEvents picDistillate As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents txtDistillateSummary As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtGasolineSummary As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Bar2 As DevExpress.XtraBars.Bar
    Friend WithEvents BarStaticItem1 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents btnCommand3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblEmergency As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnCommand2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCommand1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label6 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' An ActiveX serial-port control wrapped for Windows Forms; its events reach handlers through
    ''' WithEvents like the other controls.
    ''' </summary>
    Friend WithEvents MSComm1 As AxMSCommLib.AxMSComm
    Friend WithEvents lblMessage As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblRegisterMessage As DevExpress.XtraEditors.LabelControl

    Private strProductcode As String = ""

    ''' <summary>
    ''' These are the standard Win32 SetWindowPos values; flags combine with Or, so SWP_NOSIZE Or
    ''' SWP_NOMOVE gives 3, which changes only the z-order.
    ''' </summary>
    Private Const HWND_TOP As Integer = 0
    Private Const HWND_TOPMOST As Integer = -1
    Private Const SWP_NOSIZE As Integer = 1
    Private Const SWP_NOMOVE As Integer = 2
    ''' <summary>
    ''' Shared fields belong to the class, not to a form instance, so their values survive closing
    ''' and reopening the form and are changed for all instances at once.
    ''' </summary>
    Public Shared intNumMeters As Integer
    Public Shared intRegisterType As Integer   'This variable holds the type of machine that needs to be read 2 = AccuLoad, 1= ECount
    Public Shared sngWORK1 As Single
    Public Shared sngWORK3 As Single
    ''' <summary>
    ''' Instance field initializers run after MyBase.New() and before the constructor's next
    ''' statement, so these objects already exist when InitializeComponent runs.
    ''' </summary>
    Public objLookUp As Lookup = New Lookup
    Public objclsMeterInterface As clsMeterInterface = New clsMeterInterface
    Public Shared sngX As Single
    'Variables must be declared with both a name and a data type. 
    Public Shared intX As Integer
    Public Shared sngSecounter As Single
    Public Shared boolItsThere As Boolean   'Variable for Criteria
    Public Shared ActionFlag As Integer
    Public Shared bytReturnStatus As Byte

    Public Shared bytTxTo As Byte
    Public Shared bytPID As Byte
    Public Shared bytBaudRateIX As Byte
    Public Shared bytTxEnable As Byte
    Public Shared intTimeOut As Integer
    Public Shared bytRetries As Byte
    Public Shared bytHostNode As Byte
    Public Shared bytLCRNode As Byte
    Public Shared bytLCRi As Byte
    Public Shared bytMaxDevice As Byte
    Public Shared bytMinDevice As Byte
    Public Shared bytNumDevices As Byte
    Public Shared bytDevStatus As Byte
    Public Shared lngNetPresetAmt As Long
    Public Shared objNumDecimals As Byte
    Public Shared boolPrintCheck As Boolean
    Public Shared boolPrintCheck2 As Boolean
    Public Shared intMeterSelect As Integer
    Public Shared boolMeterConnected As Boolean
    Public Shared boolStartProcessing As Boolean
    Public Shared boolUseMeter1 As Boolean
    Public Shared boolUseMeter2 As Boolean
    Public Shared strActionDesc As String
    Public Shared x As Integer
    Public Shared sngBparta1 As Single
    Public Shared sngBpartb1 As Single
    Public Shared sngBparta2 As Single
    Public Shared sngBpartb2 As Single
    Public Shared sngMetersRunning As Single

    Private objclsInvoice As clsInvoice = New clsInvoice


''' <summary>
''' These three imports pair up: LoadLibrary returns a module handle, GetProcAddress looks up an
''' export by name in it, and FreeLibrary releases the handle once the entry points are no longer
''' needed.
''' </summary>
Public Declare Function GetProcAddress Lib "kernel32" ( _
    ByVal hModule As IntPtr, _
    ByVal lpProcName As String) As IntPtr
''' <summary>
''' The LoadLibraryA alias selects the ANSI entry point, so the path is marshalled as an ANSI
''' string.
''' </summary>
Public Declare Function LoadLibrary Lib "kernel32" Alias "LoadLibraryA" ( _
    ByVal lpLibFileName As String) As IntPtr
Public Declare Function FreeLibrary Lib "kernel32" ( _
    ByVal hLibModule As IntPtr) As Integer
Public Declare Sub CopyMemory Lib "kernel32" Alias "RtlMoveMemory" ( _
    ByVal hpvDest As String, _
    ByVal hpvSource As String, _
    ByVal cbCopy As Long)

Public Const LCR_MAX_FIELDS As Integer = 256 'Maximum response field index

Public Shared NumFields As Byte 'Local var to hold LCRNumFields parameter value
Public Shared objCompType As Byte 'Local var to hold CompType parameter value
Public Shared boolInterrupt As Boolean 'Local variable to hold the boolInterrupt parameter 
Public Shared boolEscPressed  As Boolean 'Variable set to TRUE when ESC key is pressed
Public Shared boolAbortPressed As Boolean 'Variable set to TRUE when ESCABORT key is pressed

    ''' <summary>
    ''' Being Shared, one file stream and writer serve the whole process, so opening a new file from
    ''' any instance replaces the references every instance uses.
    ''' </summary>
    Public Shared filePath As String
    Public Shared fileStream As FileStream
    Public Shared streamWriter As StreamWriter
    Public Shared strECountMeter1Preset As String
    Public Shared strECountMeter2Preset As String

    Public Sub New()
        ' Field initializers run between the base constructor and InitializeComponent, so no
        ' control exists before InitializeComponent returns.
        MyBase.New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The disposing flag is True only for an explicit Dispose call, when managed objects such
        ' as the component container may still be touched; the check also skips the case where the
        ' container was never created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base form is always called, whatever the flag, so it can release its own window
        ' resources.
        MyBase.Dispose(disposing)
    End Sub

End Class
