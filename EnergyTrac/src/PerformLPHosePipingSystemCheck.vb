' Declares the WithEvents editor controls and per-instance state for a designer-built form that
' inherits the shared _Base form. The constructor builds the controls through InitializeComponent,
' and Dispose releases the designer's component container. The numbered labels, radio groups and
' text boxes are declared here, while their layout and handlers are not in this part of the class.
Imports RenroRia
Imports System.IO

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class PerformLPHosePipingSystemCheck
    Inherits Global.Energy_Trac._Base

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Labels and radio groups share numeric suffixes, and the explanation text boxes run from 01
    ''' to 22, so any new row should keep that numbering.
    ''' </summary>
    Friend WithEvents lblOtherCargoTank As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblLabel09 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents radOkDefect09 As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents lblLabel08 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents radOkDefect08 As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents lblLabel18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents radOkDefect18 As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents lblLabel17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents radOkDefect17 As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents lblLabel16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents radOkDefect16 As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents lblLine2 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' Because these fields are WithEvents, any method with a Handles clause on them is attached
    ''' when InitializeComponent assigns the field.
    ''' </summary>
    Friend WithEvents btnDayPrevious As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnDayNext As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtDateTested As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtExplain04 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtExplain03 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtExplain02 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtExplain01 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtExplain07 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtExplain06 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtExplain05 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtExplain15 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtExplain14 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtExplain13 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtExplain12 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtExplain11 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtExplain10 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtExplain09 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtExplain08 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtExplain19 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtExplain20 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtExplain21 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtExplain22 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtExplain18 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtExplain17 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtExplain16 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnhelp As DevExpress.XtraBars.BarLargeButtonItem

    ''' <summary>
    ''' Shared fields belong to the class, so every open instance of the form sees the same stream
    ''' and writer, and Dispose below never touches them.
    ''' </summary>
    Public Shared fileStream As FileStream
    Public Shared streamWriter As StreamWriter
    Dim strErrMsg As String = ""
    Dim objBeginDayProcedure As New clsBeginDayProcedure
    Private intRecordCount As Integer
    Dim ColumnText As String = ""
    ''' <summary>
    ''' Instance field initializers run before the constructor body, so this DataSet and the
    ''' clsBeginDayProcedure object already exist when InitializeComponent runs.
    ''' </summary>
    Dim dsHosePipingInspection As New DataSet
    Dim StrSignerType As String = ""

    ''' <summary>
    ''' InitializeComponent must run first, because every control field is Nothing until it does.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is released only on an explicit Dispose, not from a finalizer, and only if
        ' the designer created one.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs on both paths so _Base can release its own resources.
        MyBase.Dispose(disposing)
    End Sub

End Class
