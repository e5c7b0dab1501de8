' Declares the controls and fields of a DevExpress-based form that inherits Energy_Trac._Base,
' together with the designer's disposal logic. The controls are a bar manager with Close, Save,
' Undo, Add, Edit and Help buttons, text editors for line, item, description, quantity and
' comment, and a four-column item grid, all arranged by a layout control. The remaining fields
' hold per-instance and shared state (location names, ticket and item identifiers, meter data
' tables and arrays, and save, void and cancel flags) for whatever code works with the form.
#Region "Imports"
Imports RenroRia
Imports System.IO
#End Region

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class TransferTicketWrite
    Inherits Energy_Trac._Base

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is disposed only on an explicit Dispose call (disposing True), never from
        ' finalization. The null check covers a form that never created a container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base Dispose runs on every path, whether or not the container was released.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers bind to these controls through Handles clauses, and Friend opens
    ''' them to the rest of the assembly.
    ''' </summary>
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents btnClose As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnSave As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents lblComment As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtComment As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnUndo As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents txtQuantity As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblQuantity As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' The grid control shows data through grvItemList, whose columns are col1 to col4.
    ''' </summary>
    Friend WithEvents grdItemList As DevExpress.XtraGrid.GridControl
    Friend WithEvents grvItemList As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents col2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents txtDescription As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblDescription As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtItem As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblItem As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnAdd As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnEdit As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents col1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents txtLine As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblLine As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnHelp As DevExpress.XtraBars.BarLargeButtonItem
    ''' <summary>
    ''' The layout control positions the editors. Each of LayoutControlItem1 to LayoutControlItem11
    ''' wraps one control inside LayoutControlGroup1.
    ''' </summary>
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem10 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem11 As DevExpress.XtraLayout.LayoutControlItem

#Region "Decalration"

    ''' <summary>
    ''' Being Shared, this stream and writer belong to the class rather than to any instance, so
    ''' every open TransferTicketWrite form sees and replaces the same objects.
    ''' </summary>
    Public Shared fileStream As FileStream
    Public Shared streamWriter As StreamWriter
    ''' <summary>
    ''' At class level Dim declares a Private field, so these Dim fields are no more visible than
    ''' the Private ones.
    ''' </summary>
    Dim strTransferNumber As String
    Dim blnBlendNetItemCheck As Boolean = False
    Private strErrmsg As String
    ''' <summary>
    ''' These helper objects and the DataSet are created with each form instance, so none of them is
    ''' Nothing when the constructor finishes.
    ''' </summary>
    Private objclsInvoice As New clsInvoice
    Private objclsMeterinterface As New clsMeterInterface
    Private dsIntDeptTransfer As New DataSet
    Private objLookUp As New Lookup
    Private strTicketId As String
    Private strdriverId As String
    Private strItemId As String
    Dim dblQuantity As Double
    Dim introwcount As Integer
    ''' <summary>
    ''' The save, found, data-saved and cancelled flags all start False and change only when
    ''' assigned elsewhere.
    ''' </summary>
    Private boolsave As Boolean = False
    Private strFromLoc As String
    Private boolFKeyPressed As Boolean = False
    Private intIndex As Integer
    Dim dt As New DataTable
    Dim strTransferOrLFPA As String
    Private strToLoc As String
    Private strPrinterName As String = ""
    Private boolRecordFound As Boolean = False
    Dim dsitems As New DataSet
    Private strToSubLoc As String
    Private StrComment As String
    Private dtbillingdate As Date
    Private blnvoid As Boolean
    Private blnTransmitd As Boolean
    Private boolDataSaved As Boolean = False
    Private boolCancelled As Boolean = False
#End Region

#Region "Public / private property"

    Private strFromLocation As String
    Private strToLocation As String
    ''' <summary>
    ''' Both arrays are declared as untyped Array, so element types are checked only at run time,
    ''' and both start as Nothing.
    ''' </summary>
    Private arrMeteredResults As Array
    Private arrMeterBlock As Array
    Private strSelectedItem As String
    Private strSelectedDesc As String

    Private strFromLocationName As String
    Private frmMeterInterface As Form

    Private strToLocationName As String

    Dim boolMeteredDelivery As Boolean


    Private boolMetered As Boolean
    ''' <summary>
    ''' boolBlendedItem and intBlendedItemCheck start in the not-blended state, False and 0.
    ''' </summary>
    Private boolBlendedItem As Boolean = False
#End Region

#Region "Boolean check for blended item"

    Private intBlendedItemCheck As Integer = 0

#End Region

    Private strMeterNo As String = ""

#Region "Meterno datatable "
    ''' <summary>
    ''' Created with the instance, this table exists with no columns or rows before anything fills
    ''' it.
    ''' </summary>
    Private dtMeterNo As New DataTable


#End Region
    Private strItemMeterReconcilation As String = ""

End Class
