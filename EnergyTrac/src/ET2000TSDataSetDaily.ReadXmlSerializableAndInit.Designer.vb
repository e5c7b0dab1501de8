Partial Public Class ET2000TSDataSetDaily
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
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
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableGetTranDayMonthInspectionData = CType(MyBase.Tables("GetTranDayMonthInspectionData"),GetTranDayMonthInspectionDataDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetTranDayMonthInspectionData) Is Nothing) Then
                Me.tableGetTranDayMonthInspectionData.InitVars
            End If
        End If
        Me.tableGetHosePipingInspectionData = CType(MyBase.Tables("GetHosePipingInspectionData"),GetHosePipingInspectionDataDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetHosePipingInspectionData) Is Nothing) Then
                Me.tableGetHosePipingInspectionData.InitVars
            End If
        End If
        Me.tableGetBillOfLading = CType(MyBase.Tables("GetBillOfLading"),GetBillOfLadingDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetBillOfLading) Is Nothing) Then
                Me.tableGetBillOfLading.InitVars
            End If
        End If
        Me.tableGetFuelTaxExemptView = CType(MyBase.Tables("GetFuelTaxExemptView"),GetFuelTaxExemptViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetFuelTaxExemptView) Is Nothing) Then
                Me.tableGetFuelTaxExemptView.InitVars
            End If
        End If
        Me.tableGetRouteViewDSXr = CType(MyBase.Tables("GetRouteViewDSXr"),GetRouteViewDSXrDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetRouteViewDSXr) Is Nothing) Then
                Me.tableGetRouteViewDSXr.InitVars
            End If
        End If
        Me.tableGetInventoryView = CType(MyBase.Tables("GetInventoryView"),GetInventoryViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetInventoryView) Is Nothing) Then
                Me.tableGetInventoryView.InitVars
            End If
        End If
        Me.tableCustomerReportXr = CType(MyBase.Tables("CustomerReportXr"),CustomerReportXrDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCustomerReportXr) Is Nothing) Then
                Me.tableCustomerReportXr.InitVars
            End If
        End If
        Me.tableGetCustomerSalesViewxr = CType(MyBase.Tables("GetCustomerSalesViewxr"),GetCustomerSalesViewxrDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetCustomerSalesViewxr) Is Nothing) Then
                Me.tableGetCustomerSalesViewxr.InitVars
            End If
        End If
        Me.tableGetSalesJournalRemittancePrintDetail = CType(MyBase.Tables("GetSalesJournalRemittancePrintDetail"),GetSalesJournalRemittancePrintDetailDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetSalesJournalRemittancePrintDetail) Is Nothing) Then
                Me.tableGetSalesJournalRemittancePrintDetail.InitVars
            End If
        End If
        Me.tableGetSalesJournalGalPrintDetailXr = CType(MyBase.Tables("GetSalesJournalGalPrintDetailXr"),GetSalesJournalGalPrintDetailXrDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetSalesJournalGalPrintDetailXr) Is Nothing) Then
                Me.tableGetSalesJournalGalPrintDetailXr.InitVars
            End If
        End If
        Me.tableGetSalesJournalSalesPrintDetail = CType(MyBase.Tables("GetSalesJournalSalesPrintDetail"),GetSalesJournalSalesPrintDetailDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetSalesJournalSalesPrintDetail) Is Nothing) Then
                Me.tableGetSalesJournalSalesPrintDetail.InitVars
            End If
        End If
        Me.tableGetSalesJournalSalesGridDetail = CType(MyBase.Tables("GetSalesJournalSalesGridDetail"),GetSalesJournalSalesGridDetailDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetSalesJournalSalesGridDetail) Is Nothing) Then
                Me.tableGetSalesJournalSalesGridDetail.InitVars
            End If
        End If
        Me.tableGetSalesJournalReceiptPrintDetail = CType(MyBase.Tables("GetSalesJournalReceiptPrintDetail"),GetSalesJournalReceiptPrintDetailDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetSalesJournalReceiptPrintDetail) Is Nothing) Then
                Me.tableGetSalesJournalReceiptPrintDetail.InitVars
            End If
        End If
        Me.tableGetMTDGallonSummaryXr = CType(MyBase.Tables("GetMTDGallonSummaryXr"),GetMTDGallonSummaryXrDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetMTDGallonSummaryXr) Is Nothing) Then
                Me.tableGetMTDGallonSummaryXr.InitVars
            End If
        End If
        Me.tableGetCustomerNotes = CType(MyBase.Tables("GetCustomerNotes"),GetCustomerNotesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetCustomerNotes) Is Nothing) Then
                Me.tableGetCustomerNotes.InitVars
            End If
        End If
        Me.tableGetMeterRecord = CType(MyBase.Tables("GetMeterRecord"),GetMeterRecordDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetMeterRecord) Is Nothing) Then
                Me.tableGetMeterRecord.InitVars
            End If
        End If
        Me.tableGetInvoicePrintDetailXR = CType(MyBase.Tables("GetInvoicePrintDetailXR"),GetInvoicePrintDetailXRDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetInvoicePrintDetailXR) Is Nothing) Then
                Me.tableGetInvoicePrintDetailXR.InitVars
            End If
        End If
        Me.tableGetIntDeptTransferPrintDetailXR = CType(MyBase.Tables("GetIntDeptTransferPrintDetailXR"),GetIntDeptTransferPrintDetailXRDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetIntDeptTransferPrintDetailXR) Is Nothing) Then
                Me.tableGetIntDeptTransferPrintDetailXR.InitVars
            End If
        End If
        Me.tableGetDelDocPrintDetailxr = CType(MyBase.Tables("GetDelDocPrintDetailxr"),GetDelDocPrintDetailxrDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetDelDocPrintDetailxr) Is Nothing) Then
                Me.tableGetDelDocPrintDetailxr.InitVars
            End If
        End If
        Me.tableGetSalesJournalSalesGridDetailXtraReport = CType(MyBase.Tables("GetSalesJournalSalesGridDetailXtraReport"),GetSalesJournalSalesGridDetailXtraReportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetSalesJournalSalesGridDetailXtraReport) Is Nothing) Then
                Me.tableGetSalesJournalSalesGridDetailXtraReport.InitVars
            End If
        End If
        Me.tableGETReceiptPrintDetailXR = CType(MyBase.Tables("GETReceiptPrintDetailXR"),GETReceiptPrintDetailXRDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGETReceiptPrintDetailXR) Is Nothing) Then
                Me.tableGETReceiptPrintDetailXR.InitVars
            End If
        End If
        Me.tableMeterStampPrint = CType(MyBase.Tables("MeterStampPrint"),MeterStampPrintDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMeterStampPrint) Is Nothing) Then
                Me.tableMeterStampPrint.InitVars
            End If
        End If
        Me.tableGetPrintDetailMeterReconcilation1 = CType(MyBase.Tables("GetPrintDetailMeterReconcilation1"),GetPrintDetailMeterReconcilation1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetPrintDetailMeterReconcilation1) Is Nothing) Then
                Me.tableGetPrintDetailMeterReconcilation1.InitVars
            End If
        End If
        Me.tableGetPrintDetailMeterReconcilation2 = CType(MyBase.Tables("GetPrintDetailMeterReconcilation2"),GetPrintDetailMeterReconcilation2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetPrintDetailMeterReconcilation2) Is Nothing) Then
                Me.tableGetPrintDetailMeterReconcilation2.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "ET2000TSDataSetDaily"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/ET2000TSDataSetDaily.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableGetTranDayMonthInspectionData = New GetTranDayMonthInspectionDataDataTable()
        MyBase.Tables.Add(Me.tableGetTranDayMonthInspectionData)
        Me.tableGetHosePipingInspectionData = New GetHosePipingInspectionDataDataTable()
        MyBase.Tables.Add(Me.tableGetHosePipingInspectionData)
        Me.tableGetBillOfLading = New GetBillOfLadingDataTable()
        MyBase.Tables.Add(Me.tableGetBillOfLading)
        Me.tableGetFuelTaxExemptView = New GetFuelTaxExemptViewDataTable()
        MyBase.Tables.Add(Me.tableGetFuelTaxExemptView)
        Me.tableGetRouteViewDSXr = New GetRouteViewDSXrDataTable()
        MyBase.Tables.Add(Me.tableGetRouteViewDSXr)
        Me.tableGetInventoryView = New GetInventoryViewDataTable()
        MyBase.Tables.Add(Me.tableGetInventoryView)
        Me.tableCustomerReportXr = New CustomerReportXrDataTable()
        MyBase.Tables.Add(Me.tableCustomerReportXr)
        Me.tableGetCustomerSalesViewxr = New GetCustomerSalesViewxrDataTable()
        MyBase.Tables.Add(Me.tableGetCustomerSalesViewxr)
        Me.tableGetSalesJournalRemittancePrintDetail = New GetSalesJournalRemittancePrintDetailDataTable()
        MyBase.Tables.Add(Me.tableGetSalesJournalRemittancePrintDetail)
        Me.tableGetSalesJournalGalPrintDetailXr = New GetSalesJournalGalPrintDetailXrDataTable()
        MyBase.Tables.Add(Me.tableGetSalesJournalGalPrintDetailXr)
        Me.tableGetSalesJournalSalesPrintDetail = New GetSalesJournalSalesPrintDetailDataTable()
        MyBase.Tables.Add(Me.tableGetSalesJournalSalesPrintDetail)
        Me.tableGetSalesJournalSalesGridDetail = New GetSalesJournalSalesGridDetailDataTable()
        MyBase.Tables.Add(Me.tableGetSalesJournalSalesGridDetail)
        Me.tableGetSalesJournalReceiptPrintDetail = New GetSalesJournalReceiptPrintDetailDataTable()
        MyBase.Tables.Add(Me.tableGetSalesJournalReceiptPrintDetail)
        Me.tableGetMTDGallonSummaryXr = New GetMTDGallonSummaryXrDataTable()
        MyBase.Tables.Add(Me.tableGetMTDGallonSummaryXr)
        Me.tableGetCustomerNotes = New GetCustomerNotesDataTable()
        MyBase.Tables.Add(Me.tableGetCustomerNotes)
        Me.tableGetMeterRecord = New GetMeterRecordDataTable()
        MyBase.Tables.Add(Me.tableGetMeterRecord)
        Me.tableGetInvoicePrintDetailXR = New GetInvoicePrintDetailXRDataTable()
        MyBase.Tables.Add(Me.tableGetInvoicePrintDetailXR)
        Me.tableGetIntDeptTransferPrintDetailXR = New GetIntDeptTransferPrintDetailXRDataTable()
        MyBase.Tables.Add(Me.tableGetIntDeptTransferPrintDetailXR)
        Me.tableGetDelDocPrintDetailxr = New GetDelDocPrintDetailxrDataTable()
        MyBase.Tables.Add(Me.tableGetDelDocPrintDetailxr)
        Me.tableGetSalesJournalSalesGridDetailXtraReport = New GetSalesJournalSalesGridDetailXtraReportDataTable()
        MyBase.Tables.Add(Me.tableGetSalesJournalSalesGridDetailXtraReport)
        Me.tableGETReceiptPrintDetailXR = New GETReceiptPrintDetailXRDataTable()
        MyBase.Tables.Add(Me.tableGETReceiptPrintDetailXR)
        Me.tableMeterStampPrint = New MeterStampPrintDataTable()
        MyBase.Tables.Add(Me.tableMeterStampPrint)
        Me.tableGetPrintDetailMeterReconcilation1 = New GetPrintDetailMeterReconcilation1DataTable()
        MyBase.Tables.Add(Me.tableGetPrintDetailMeterReconcilation1)
        Me.tableGetPrintDetailMeterReconcilation2 = New GetPrintDetailMeterReconcilation2DataTable()
        MyBase.Tables.Add(Me.tableGetPrintDetailMeterReconcilation2)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGetTranDayMonthInspectionData() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGetHosePipingInspectionData() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGetBillOfLading() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGetFuelTaxExemptView() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGetRouteViewDSXr() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGetInventoryView() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCustomerReportXr() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGetCustomerSalesViewxr() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGetSalesJournalRemittancePrintDetail() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGetSalesJournalGalPrintDetailXr() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGetSalesJournalSalesPrintDetail() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGetSalesJournalSalesGridDetail() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGetSalesJournalReceiptPrintDetail() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGetMTDGallonSummaryXr() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGetCustomerNotes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGetMeterRecord() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGetInvoicePrintDetailXR() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGetIntDeptTransferPrintDetailXR() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGetDelDocPrintDetailxr() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGetSalesJournalSalesGridDetailXtraReport() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGETReceiptPrintDetailXR() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeMeterStampPrint() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGetPrintDetailMeterReconcilation1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGetPrintDetailMeterReconcilation2() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
End Class
