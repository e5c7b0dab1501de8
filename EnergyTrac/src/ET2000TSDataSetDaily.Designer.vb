Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ET2000TSDataSetDaily"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class ET2000TSDataSetDaily
    Inherits Global.System.Data.DataSet
    
    Private tableGetTranDayMonthInspectionData As GetTranDayMonthInspectionDataDataTable
    
    Private tableGetHosePipingInspectionData As GetHosePipingInspectionDataDataTable
    
    Private tableGetBillOfLading As GetBillOfLadingDataTable
    
    Private tableGetFuelTaxExemptView As GetFuelTaxExemptViewDataTable
    
    Private tableGetRouteViewDSXr As GetRouteViewDSXrDataTable
    
    Private tableGetInventoryView As GetInventoryViewDataTable
    
    Private tableCustomerReportXr As CustomerReportXrDataTable
    
    Private tableGetCustomerSalesViewxr As GetCustomerSalesViewxrDataTable
    
    Private tableGetSalesJournalRemittancePrintDetail As GetSalesJournalRemittancePrintDetailDataTable
    
    Private tableGetSalesJournalGalPrintDetailXr As GetSalesJournalGalPrintDetailXrDataTable
    
    Private tableGetSalesJournalSalesPrintDetail As GetSalesJournalSalesPrintDetailDataTable
    
    Private tableGetSalesJournalSalesGridDetail As GetSalesJournalSalesGridDetailDataTable
    
    Private tableGetSalesJournalReceiptPrintDetail As GetSalesJournalReceiptPrintDetailDataTable
    
    Private tableGetMTDGallonSummaryXr As GetMTDGallonSummaryXrDataTable
    
    Private tableGetCustomerNotes As GetCustomerNotesDataTable
    
    Private tableGetMeterRecord As GetMeterRecordDataTable
    
    Private tableGetInvoicePrintDetailXR As GetInvoicePrintDetailXRDataTable
    
    Private tableGetIntDeptTransferPrintDetailXR As GetIntDeptTransferPrintDetailXRDataTable
    
    Private tableGetDelDocPrintDetailxr As GetDelDocPrintDetailxrDataTable
    
    Private tableGetSalesJournalSalesGridDetailXtraReport As GetSalesJournalSalesGridDetailXtraReportDataTable
    
    Private tableGETReceiptPrintDetailXR As GETReceiptPrintDetailXRDataTable
    
    Private tableMeterStampPrint As MeterStampPrintDataTable
    
    Private tableGetPrintDetailMeterReconcilation1 As GetPrintDetailMeterReconcilation1DataTable
    
    Private tableGetPrintDetailMeterReconcilation2 As GetPrintDetailMeterReconcilation2DataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("GetTranDayMonthInspectionData")) Is Nothing) Then
                MyBase.Tables.Add(New GetTranDayMonthInspectionDataDataTable(ds.Tables("GetTranDayMonthInspectionData")))
            End If
            If (Not (ds.Tables("GetHosePipingInspectionData")) Is Nothing) Then
                MyBase.Tables.Add(New GetHosePipingInspectionDataDataTable(ds.Tables("GetHosePipingInspectionData")))
            End If
            If (Not (ds.Tables("GetBillOfLading")) Is Nothing) Then
                MyBase.Tables.Add(New GetBillOfLadingDataTable(ds.Tables("GetBillOfLading")))
            End If
            If (Not (ds.Tables("GetFuelTaxExemptView")) Is Nothing) Then
                MyBase.Tables.Add(New GetFuelTaxExemptViewDataTable(ds.Tables("GetFuelTaxExemptView")))
            End If
            If (Not (ds.Tables("GetRouteViewDSXr")) Is Nothing) Then
                MyBase.Tables.Add(New GetRouteViewDSXrDataTable(ds.Tables("GetRouteViewDSXr")))
            End If
            If (Not (ds.Tables("GetInventoryView")) Is Nothing) Then
                MyBase.Tables.Add(New GetInventoryViewDataTable(ds.Tables("GetInventoryView")))
            End If
            If (Not (ds.Tables("CustomerReportXr")) Is Nothing) Then
                MyBase.Tables.Add(New CustomerReportXrDataTable(ds.Tables("CustomerReportXr")))
            End If
            If (Not (ds.Tables("GetCustomerSalesViewxr")) Is Nothing) Then
                MyBase.Tables.Add(New GetCustomerSalesViewxrDataTable(ds.Tables("GetCustomerSalesViewxr")))
            End If
            If (Not (ds.Tables("GetSalesJournalRemittancePrintDetail")) Is Nothing) Then
                MyBase.Tables.Add(New GetSalesJournalRemittancePrintDetailDataTable(ds.Tables("GetSalesJournalRemittancePrintDetail")))
            End If
            If (Not (ds.Tables("GetSalesJournalGalPrintDetailXr")) Is Nothing) Then
                MyBase.Tables.Add(New GetSalesJournalGalPrintDetailXrDataTable(ds.Tables("GetSalesJournalGalPrintDetailXr")))
            End If
            If (Not (ds.Tables("GetSalesJournalSalesPrintDetail")) Is Nothing) Then
                MyBase.Tables.Add(New GetSalesJournalSalesPrintDetailDataTable(ds.Tables("GetSalesJournalSalesPrintDetail")))
            End If
            If (Not (ds.Tables("GetSalesJournalSalesGridDetail")) Is Nothing) Then
                MyBase.Tables.Add(New GetSalesJournalSalesGridDetailDataTable(ds.Tables("GetSalesJournalSalesGridDetail")))
            End If
            If (Not (ds.Tables("GetSalesJournalReceiptPrintDetail")) Is Nothing) Then
                MyBase.Tables.Add(New GetSalesJournalReceiptPrintDetailDataTable(ds.Tables("GetSalesJournalReceiptPrintDetail")))
            End If
            If (Not (ds.Tables("GetMTDGallonSummaryXr")) Is Nothing) Then
                MyBase.Tables.Add(New GetMTDGallonSummaryXrDataTable(ds.Tables("GetMTDGallonSummaryXr")))
            End If
            If (Not (ds.Tables("GetCustomerNotes")) Is Nothing) Then
                MyBase.Tables.Add(New GetCustomerNotesDataTable(ds.Tables("GetCustomerNotes")))
            End If
            If (Not (ds.Tables("GetMeterRecord")) Is Nothing) Then
                MyBase.Tables.Add(New GetMeterRecordDataTable(ds.Tables("GetMeterRecord")))
            End If
            If (Not (ds.Tables("GetInvoicePrintDetailXR")) Is Nothing) Then
                MyBase.Tables.Add(New GetInvoicePrintDetailXRDataTable(ds.Tables("GetInvoicePrintDetailXR")))
            End If
            If (Not (ds.Tables("GetIntDeptTransferPrintDetailXR")) Is Nothing) Then
                MyBase.Tables.Add(New GetIntDeptTransferPrintDetailXRDataTable(ds.Tables("GetIntDeptTransferPrintDetailXR")))
            End If
            If (Not (ds.Tables("GetDelDocPrintDetailxr")) Is Nothing) Then
                MyBase.Tables.Add(New GetDelDocPrintDetailxrDataTable(ds.Tables("GetDelDocPrintDetailxr")))
            End If
            If (Not (ds.Tables("GetSalesJournalSalesGridDetailXtraReport")) Is Nothing) Then
                MyBase.Tables.Add(New GetSalesJournalSalesGridDetailXtraReportDataTable(ds.Tables("GetSalesJournalSalesGridDetailXtraReport")))
            End If
            If (Not (ds.Tables("GETReceiptPrintDetailXR")) Is Nothing) Then
                MyBase.Tables.Add(New GETReceiptPrintDetailXRDataTable(ds.Tables("GETReceiptPrintDetailXR")))
            End If
            If (Not (ds.Tables("MeterStampPrint")) Is Nothing) Then
                MyBase.Tables.Add(New MeterStampPrintDataTable(ds.Tables("MeterStampPrint")))
            End If
            If (Not (ds.Tables("GetPrintDetailMeterReconcilation1")) Is Nothing) Then
                MyBase.Tables.Add(New GetPrintDetailMeterReconcilation1DataTable(ds.Tables("GetPrintDetailMeterReconcilation1")))
            End If
            If (Not (ds.Tables("GetPrintDetailMeterReconcilation2")) Is Nothing) Then
                MyBase.Tables.Add(New GetPrintDetailMeterReconcilation2DataTable(ds.Tables("GetPrintDetailMeterReconcilation2")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetTranDayMonthInspectionData() As GetTranDayMonthInspectionDataDataTable
        Get
            Return Me.tableGetTranDayMonthInspectionData
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetHosePipingInspectionData() As GetHosePipingInspectionDataDataTable
        Get
            Return Me.tableGetHosePipingInspectionData
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetBillOfLading() As GetBillOfLadingDataTable
        Get
            Return Me.tableGetBillOfLading
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetFuelTaxExemptView() As GetFuelTaxExemptViewDataTable
        Get
            Return Me.tableGetFuelTaxExemptView
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetRouteViewDSXr() As GetRouteViewDSXrDataTable
        Get
            Return Me.tableGetRouteViewDSXr
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetInventoryView() As GetInventoryViewDataTable
        Get
            Return Me.tableGetInventoryView
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CustomerReportXr() As CustomerReportXrDataTable
        Get
            Return Me.tableCustomerReportXr
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetCustomerSalesViewxr() As GetCustomerSalesViewxrDataTable
        Get
            Return Me.tableGetCustomerSalesViewxr
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetSalesJournalRemittancePrintDetail() As GetSalesJournalRemittancePrintDetailDataTable
        Get
            Return Me.tableGetSalesJournalRemittancePrintDetail
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetSalesJournalGalPrintDetailXr() As GetSalesJournalGalPrintDetailXrDataTable
        Get
            Return Me.tableGetSalesJournalGalPrintDetailXr
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetSalesJournalSalesPrintDetail() As GetSalesJournalSalesPrintDetailDataTable
        Get
            Return Me.tableGetSalesJournalSalesPrintDetail
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetSalesJournalSalesGridDetail() As GetSalesJournalSalesGridDetailDataTable
        Get
            Return Me.tableGetSalesJournalSalesGridDetail
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetSalesJournalReceiptPrintDetail() As GetSalesJournalReceiptPrintDetailDataTable
        Get
            Return Me.tableGetSalesJournalReceiptPrintDetail
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetMTDGallonSummaryXr() As GetMTDGallonSummaryXrDataTable
        Get
            Return Me.tableGetMTDGallonSummaryXr
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetCustomerNotes() As GetCustomerNotesDataTable
        Get
            Return Me.tableGetCustomerNotes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetMeterRecord() As GetMeterRecordDataTable
        Get
            Return Me.tableGetMeterRecord
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetInvoicePrintDetailXR() As GetInvoicePrintDetailXRDataTable
        Get
            Return Me.tableGetInvoicePrintDetailXR
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetIntDeptTransferPrintDetailXR() As GetIntDeptTransferPrintDetailXRDataTable
        Get
            Return Me.tableGetIntDeptTransferPrintDetailXR
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetDelDocPrintDetailxr() As GetDelDocPrintDetailxrDataTable
        Get
            Return Me.tableGetDelDocPrintDetailxr
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetSalesJournalSalesGridDetailXtraReport() As GetSalesJournalSalesGridDetailXtraReportDataTable
        Get
            Return Me.tableGetSalesJournalSalesGridDetailXtraReport
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GETReceiptPrintDetailXR() As GETReceiptPrintDetailXRDataTable
        Get
            Return Me.tableGETReceiptPrintDetailXR
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MeterStampPrint() As MeterStampPrintDataTable
        Get
            Return Me.tableMeterStampPrint
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetPrintDetailMeterReconcilation1() As GetPrintDetailMeterReconcilation1DataTable
        Get
            Return Me.tableGetPrintDetailMeterReconcilation1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetPrintDetailMeterReconcilation2() As GetPrintDetailMeterReconcilation2DataTable
        Get
            Return Me.tableGetPrintDetailMeterReconcilation2
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ET2000TSDataSetDaily = CType(MyBase.Clone,ET2000TSDataSetDaily)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
End Class
