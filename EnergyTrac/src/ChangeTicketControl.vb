' Holds the designer-side half of ChangeTicketControl, a control derived from _Base that declares
' DevExpress labels, combo boxes, tab pages and bar buttons as event-capable fields. The
' constructor builds these controls through InitializeComponent, and Dispose releases the
' designer's component container before handing off to the base class. Two shared stream fields
' and an error-message string are also declared here for use elsewhere in the class.
Option Strict On

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ChangeTicketControl
    Inherits _Base

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets other parts of this partial class attach handlers to these controls with
    ''' Handles clauses, and Friend exposes them within the assembly.
    ''' </summary>
    Friend WithEvents lbleSignature As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboPage4_12 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cboPage1_11 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents btnPage5 As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents pge8 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents cboPage5_06 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cboPage5_05 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cboPage5_04 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cboPage5_03 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cboPage5_02 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cboPage5_01 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl63 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl62 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl61 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl60 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl59 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl58 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnPage6 As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents pge9 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents cboPage6_01 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl64 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboPage6_06 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cboPage6_05 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cboPage6_04 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cboPage6_03 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cboPage6_02 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl69 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl68 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl67 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl66 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl65 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboPage6_07 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl70 As DevExpress.XtraEditors.LabelControl

    ''' <summary>
    ''' Because these are Shared, every instance of the control sees the same stream and writer;
    ''' nothing here opens or closes them.
    ''' </summary>
    Public Shared fileStream As IO.FileStream
    Public Shared streamWriter As IO.StreamWriter
    ''' <summary>
    ''' Unlike the shared streams, each instance of the control gets its own copy of this field.
    ''' </summary>
    Private strErrmsg As String = ""

    ''' <summary>
    ''' InitializeComponent must run first so that the WithEvents fields above refer to real
    ''' controls before any code uses them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When disposing is False, the managed container is left alone, and components may be
        ' Nothing if no container was created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base Dispose runs whether or not the container was released.
        MyBase.Dispose(disposing)
    End Sub

End Class
