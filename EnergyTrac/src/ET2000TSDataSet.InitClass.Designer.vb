Imports Energy_Trac
Namespace Global.Energy_Trac
Partial Public Class ET2000TSDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "ET2000TSDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/ET2000TSDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableGetAvailableDiscountsView = New GetAvailableDiscountsViewDataTable()
        MyBase.Tables.Add(Me.tableGetAvailableDiscountsView)
        Me.tableGetBillOfLading = New GetBillOfLadingDataTable()
        MyBase.Tables.Add(Me.tableGetBillOfLading)
        Me.tableGetBookingsLocations = New GetBookingsLocationsDataTable()
        MyBase.Tables.Add(Me.tableGetBookingsLocations)
        Me.tableGetCustomerARSummary = New GetCustomerARSummaryDataTable()
        MyBase.Tables.Add(Me.tableGetCustomerARSummary)
        Me.tableGetCustomerBookingsView = New GetCustomerBookingsViewDataTable()
        MyBase.Tables.Add(Me.tableGetCustomerBookingsView)
        Me.tableGetCustomerInquireAR = New GetCustomerInquireARDataTable()
        MyBase.Tables.Add(Me.tableGetCustomerInquireAR)
        Me.tableGetCustomerInquireMain = New GetCustomerInquireMainDataTable()
        MyBase.Tables.Add(Me.tableGetCustomerInquireMain)
        Me.tableGetCustomerInvoiceRouteView = New GetCustomerInvoiceRouteViewDataTable()
        MyBase.Tables.Add(Me.tableGetCustomerInvoiceRouteView)
        Me.tableGetCustomerNotes = New GetCustomerNotesDataTable()
        MyBase.Tables.Add(Me.tableGetCustomerNotes)
        Me.tableGetCustomerRouteView = New GetCustomerRouteViewDataTable()
        MyBase.Tables.Add(Me.tableGetCustomerRouteView)
        Me.tableGetCustomerSalesView = New GetCustomerSalesViewDataTable()
        MyBase.Tables.Add(Me.tableGetCustomerSalesView)
        Me.tableGetCustomerSpecialPricingView = New GetCustomerSpecialPricingViewDataTable()
        MyBase.Tables.Add(Me.tableGetCustomerSpecialPricingView)
        Me.tableGetCustomerSplits = New GetCustomerSplitsDataTable()
        MyBase.Tables.Add(Me.tableGetCustomerSplits)
        Me.tableGetCustomerSplitsByLot = New GetCustomerSplitsByLotDataTable()
        MyBase.Tables.Add(Me.tableGetCustomerSplitsByLot)
        Me.tableGetCustomerSplitsView = New GetCustomerSplitsViewDataTable()
        MyBase.Tables.Add(Me.tableGetCustomerSplitsView)
        Me.tableGetCustomerTankList = New GetCustomerTankListDataTable()
        MyBase.Tables.Add(Me.tableGetCustomerTankList)
        Me.tableGetDelDocPrintDetail = New GetDelDocPrintDetailDataTable()
        MyBase.Tables.Add(Me.tableGetDelDocPrintDetail)
        Me.tableGetDriverRouteList = New GetDriverRouteListDataTable()
        MyBase.Tables.Add(Me.tableGetDriverRouteList)
        Me.tableGetFavoriteItems = New GetFavoriteItemsDataTable()
        MyBase.Tables.Add(Me.tableGetFavoriteItems)
        Me.tableGetFavoriteItemsEdit = New GetFavoriteItemsEditDataTable()
        MyBase.Tables.Add(Me.tableGetFavoriteItemsEdit)
        Me.tableGetFavoriteItemsList = New GetFavoriteItemsListDataTable()
        MyBase.Tables.Add(Me.tableGetFavoriteItemsList)
        Me.tableGetFuelTaxesView = New GetFuelTaxesViewDataTable()
        MyBase.Tables.Add(Me.tableGetFuelTaxesView)
        Me.tableGetFuelTaxExemptions = New GetFuelTaxExemptionsDataTable()
        MyBase.Tables.Add(Me.tableGetFuelTaxExemptions)
        Me.tableGetFuelTaxExemptView = New GetFuelTaxExemptViewDataTable()
        MyBase.Tables.Add(Me.tableGetFuelTaxExemptView)
        Me.tableGetFuelTaxItems = New GetFuelTaxItemsDataTable()
        MyBase.Tables.Add(Me.tableGetFuelTaxItems)
        Me.tableGetHosePipingInspectionData = New GetHosePipingInspectionDataDataTable()
        MyBase.Tables.Add(Me.tableGetHosePipingInspectionData)
        Me.tableGetIntDeptTransferPrintDetail = New GetIntDeptTransferPrintDetailDataTable()
        MyBase.Tables.Add(Me.tableGetIntDeptTransferPrintDetail)
        Me.tableGetInventory = New GetInventoryDataTable()
        MyBase.Tables.Add(Me.tableGetInventory)
        Me.tableGetInventoryView = New GetInventoryViewDataTable()
        MyBase.Tables.Add(Me.tableGetInventoryView)
        Me.tableGetInvoicePrintDetail = New GetInvoicePrintDetailDataTable()
        MyBase.Tables.Add(Me.tableGetInvoicePrintDetail)
        Me.tableGetItemDiscounts = New GetItemDiscountsDataTable()
        MyBase.Tables.Add(Me.tableGetItemDiscounts)
        Me.tableGetItems = New GetItemsDataTable()
        MyBase.Tables.Add(Me.tableGetItems)
        Me.tableGetLaptopConfiguration = New GetLaptopConfigurationDataTable()
        MyBase.Tables.Add(Me.tableGetLaptopConfiguration)
        Me.tableGetLaptopSetupPageFour = New GetLaptopSetupPageFourDataTable()
        MyBase.Tables.Add(Me.tableGetLaptopSetupPageFour)
        Me.tableGetLaptopSetupPageOne = New GetLaptopSetupPageOneDataTable()
        MyBase.Tables.Add(Me.tableGetLaptopSetupPageOne)
        Me.tableGetLaptopSetupPageThree = New GetLaptopSetupPageThreeDataTable()
        MyBase.Tables.Add(Me.tableGetLaptopSetupPageThree)
        Me.tableGetLaptopSetupPageTwo = New GetLaptopSetupPageTwoDataTable()
        MyBase.Tables.Add(Me.tableGetLaptopSetupPageTwo)
        Me.tableGetLaptopTermsMessage = New GetLaptopTermsMessageDataTable()
        MyBase.Tables.Add(Me.tableGetLaptopTermsMessage)
        Me.tableGetLastInvoiceView = New GetLastInvoiceViewDataTable()
        MyBase.Tables.Add(Me.tableGetLastInvoiceView)
        Me.tableGetMasterLocation = New GetMasterLocationDataTable()
        MyBase.Tables.Add(Me.tableGetMasterLocation)
        Me.tableGetMeterItems = New GetMeterItemsDataTable()
        MyBase.Tables.Add(Me.tableGetMeterItems)
        Me.tableGetMTDGallonSummary = New GetMTDGallonSummaryDataTable()
        MyBase.Tables.Add(Me.tableGetMTDGallonSummary)
        Me.tableGetPrepaidFuelItems = New GetPrepaidFuelItemsDataTable()
        MyBase.Tables.Add(Me.tableGetPrepaidFuelItems)
        Me.tableGetPriceLevel = New GetPriceLevelDataTable()
        MyBase.Tables.Add(Me.tableGetPriceLevel)
        Me.tableGetProductPrices = New GetProductPricesDataTable()
        MyBase.Tables.Add(Me.tableGetProductPrices)
        Me.tableGetProductPricesView = New GetProductPricesViewDataTable()
        MyBase.Tables.Add(Me.tableGetProductPricesView)
        Me.tableGetRebuildData = New GetRebuildDataDataTable()
        MyBase.Tables.Add(Me.tableGetRebuildData)
        Me.tableGetReceiptPrintDetail = New GetReceiptPrintDetailDataTable()
        MyBase.Tables.Add(Me.tableGetReceiptPrintDetail)
        Me.tableGetRecentCustomerList = New GetRecentCustomerListDataTable()
        MyBase.Tables.Add(Me.tableGetRecentCustomerList)
        Me.tableGetReprintBOLData = New GetReprintBOLDataDataTable()
        MyBase.Tables.Add(Me.tableGetReprintBOLData)
        Me.tableGetReprintBOLList = New GetReprintBOLListDataTable()
        MyBase.Tables.Add(Me.tableGetReprintBOLList)
        Me.tableGetReprintDelDocData = New GetReprintDelDocDataDataTable()
        MyBase.Tables.Add(Me.tableGetReprintDelDocData)
        Me.tableGetReprintDeliveryDocumentList = New GetReprintDeliveryDocumentListDataTable()
        MyBase.Tables.Add(Me.tableGetReprintDeliveryDocumentList)
        Me.tableGetReprintInvoiceData = New GetReprintInvoiceDataDataTable()
        MyBase.Tables.Add(Me.tableGetReprintInvoiceData)
        Me.tableGetReprintInvoiceList = New GetReprintInvoiceListDataTable()
        MyBase.Tables.Add(Me.tableGetReprintInvoiceList)
        Me.tableGetReprintReceiptsData = New GetReprintReceiptsDataDataTable()
        MyBase.Tables.Add(Me.tableGetReprintReceiptsData)
        Me.tableGetReprintReceiptsList = New GetReprintReceiptsListDataTable()
        MyBase.Tables.Add(Me.tableGetReprintReceiptsList)
        Me.tableGetReprintSalesTaxData = New GetReprintSalesTaxDataDataTable()
        MyBase.Tables.Add(Me.tableGetReprintSalesTaxData)
        Me.tableGetReprintTransfersData = New GetReprintTransfersDataDataTable()
        MyBase.Tables.Add(Me.tableGetReprintTransfersData)
        Me.tableGetReprintTransfersList = New GetReprintTransfersListDataTable()
        MyBase.Tables.Add(Me.tableGetReprintTransfersList)
        Me.tableGetReUseFuelTaxes = New GetReUseFuelTaxesDataTable()
        MyBase.Tables.Add(Me.tableGetReUseFuelTaxes)
        Me.tableGetReUseTicket = New GetReUseTicketDataTable()
        MyBase.Tables.Add(Me.tableGetReUseTicket)
        Me.tableGetRouteList = New GetRouteListDataTable()
        MyBase.Tables.Add(Me.tableGetRouteList)
        Me.tableGetRoutePrint = New GetRoutePrintDataTable()
        MyBase.Tables.Add(Me.tableGetRoutePrint)
        Me.tableGetRouteSelectList = New GetRouteSelectListDataTable()
        MyBase.Tables.Add(Me.tableGetRouteSelectList)
        Me.tableGetRoutesLocations = New GetRoutesLocationsDataTable()
        MyBase.Tables.Add(Me.tableGetRoutesLocations)
        Me.tableGetRouteView = New GetRouteViewDataTable()
        MyBase.Tables.Add(Me.tableGetRouteView)
        Me.tableGetRouteViewDS = New GetRouteViewDSDataTable()
        MyBase.Tables.Add(Me.tableGetRouteViewDS)
        Me.tableGetRouteViewNoDS = New GetRouteViewNoDSDataTable()
        MyBase.Tables.Add(Me.tableGetRouteViewNoDS)
        Me.tableGetSaleItemExclusion = New GetSaleItemExclusionDataTable()
        MyBase.Tables.Add(Me.tableGetSaleItemExclusion)
        Me.tableGetSalesJournalGalPrintDetail = New GetSalesJournalGalPrintDetailDataTable()
        MyBase.Tables.Add(Me.tableGetSalesJournalGalPrintDetail)
        Me.tableGetSalesJournalGalPrintRebuild = New GetSalesJournalGalPrintRebuildDataTable()
        MyBase.Tables.Add(Me.tableGetSalesJournalGalPrintRebuild)
        Me.tableGetSalesJournalInventory = New GetSalesJournalInventoryDataTable()
        MyBase.Tables.Add(Me.tableGetSalesJournalInventory)
        Me.tableGetSalesJournalReceiptPrintDetail = New GetSalesJournalReceiptPrintDetailDataTable()
        MyBase.Tables.Add(Me.tableGetSalesJournalReceiptPrintDetail)
        Me.tableGetSalesJournalReceiptPrintRebuild = New GetSalesJournalReceiptPrintRebuildDataTable()
        MyBase.Tables.Add(Me.tableGetSalesJournalReceiptPrintRebuild)
        Me.tableGetSalesJournalRemittancePrintDetail = New GetSalesJournalRemittancePrintDetailDataTable()
        MyBase.Tables.Add(Me.tableGetSalesJournalRemittancePrintDetail)
        Me.tableGetSalesJournalSales = New GetSalesJournalSalesDataTable()
        MyBase.Tables.Add(Me.tableGetSalesJournalSales)
        Me.tableGetSalesJournalSalesGridDetail = New GetSalesJournalSalesGridDetailDataTable()
        MyBase.Tables.Add(Me.tableGetSalesJournalSalesGridDetail)
        Me.tableGetSalesJournalSalesGridRebuild = New GetSalesJournalSalesGridRebuildDataTable()
        MyBase.Tables.Add(Me.tableGetSalesJournalSalesGridRebuild)
        Me.tableGetSalesJournalSalesPrintDetail = New GetSalesJournalSalesPrintDetailDataTable()
        MyBase.Tables.Add(Me.tableGetSalesJournalSalesPrintDetail)
        Me.tableGetSalesJournalSalesPrintRebuild = New GetSalesJournalSalesPrintRebuildDataTable()
        MyBase.Tables.Add(Me.tableGetSalesJournalSalesPrintRebuild)
        Me.tableGetSalesJournalTransfers = New GetSalesJournalTransfersDataTable()
        MyBase.Tables.Add(Me.tableGetSalesJournalTransfers)
        Me.tableGetSalesTaxList = New GetSalesTaxListDataTable()
        MyBase.Tables.Add(Me.tableGetSalesTaxList)
        Me.tableGetSendReceiveData = New GetSendReceiveDataDataTable()
        MyBase.Tables.Add(Me.tableGetSendReceiveData)
        Me.tableGetSendReceiveResultData = New GetSendReceiveResultDataDataTable()
        MyBase.Tables.Add(Me.tableGetSendReceiveResultData)
        Me.tableGetSplitsLocations = New GetSplitsLocationsDataTable()
        MyBase.Tables.Add(Me.tableGetSplitsLocations)
        Me.tableGetStatusCodeItems = New GetStatusCodeItemsDataTable()
        MyBase.Tables.Add(Me.tableGetStatusCodeItems)
        Me.tableGetSubstituteItems = New GetSubstituteItemsDataTable()
        MyBase.Tables.Add(Me.tableGetSubstituteItems)
        Me.tableGetSubstituteSaleItems = New GetSubstituteSaleItemsDataTable()
        MyBase.Tables.Add(Me.tableGetSubstituteSaleItems)
        Me.tableGetSubstituteXRef = New GetSubstituteXRefDataTable()
        MyBase.Tables.Add(Me.tableGetSubstituteXRef)
        Me.tableGetSystemLPItems = New GetSystemLPItemsDataTable()
        MyBase.Tables.Add(Me.tableGetSystemLPItems)
        Me.tableGetSystemSetupPageEight = New GetSystemSetupPageEightDataTable()
        MyBase.Tables.Add(Me.tableGetSystemSetupPageEight)
        Me.tableGetSystemSetupPageFive = New GetSystemSetupPageFiveDataTable()
        MyBase.Tables.Add(Me.tableGetSystemSetupPageFive)
        Me.tableGetSystemSetupPageOne = New GetSystemSetupPageOneDataTable()
        MyBase.Tables.Add(Me.tableGetSystemSetupPageOne)
        Me.tableGetSystemSetupPageSeven = New GetSystemSetupPageSevenDataTable()
        MyBase.Tables.Add(Me.tableGetSystemSetupPageSeven)
        Me.tableGetSystemSetupPageSix = New GetSystemSetupPageSixDataTable()
        MyBase.Tables.Add(Me.tableGetSystemSetupPageSix)
        Me.tableGetSystemSetupPageTwo = New GetSystemSetupPageTwoDataTable()
        MyBase.Tables.Add(Me.tableGetSystemSetupPageTwo)
        Me.tableGetSystemSplPetro = New GetSystemSplPetroDataTable()
        MyBase.Tables.Add(Me.tableGetSystemSplPetro)
        Me.tableGetTankWagonInventory = New GetTankWagonInventoryDataTable()
        MyBase.Tables.Add(Me.tableGetTankWagonInventory)
        Me.tableGetTermsCodesView = New GetTermsCodesViewDataTable()
        MyBase.Tables.Add(Me.tableGetTermsCodesView)
        Me.tableGetTermsList = New GetTermsListDataTable()
        MyBase.Tables.Add(Me.tableGetTermsList)
        Me.tableGetTermsTotalDisplay = New GetTermsTotalDisplayDataTable()
        MyBase.Tables.Add(Me.tableGetTermsTotalDisplay)
        Me.tableGetTicketInventory = New GetTicketInventoryDataTable()
        MyBase.Tables.Add(Me.tableGetTicketInventory)
        Me.tableGetTicketMessage = New GetTicketMessageDataTable()
        MyBase.Tables.Add(Me.tableGetTicketMessage)
        Me.tableGetTranDayMonthInspectionData = New GetTranDayMonthInspectionDataDataTable()
        MyBase.Tables.Add(Me.tableGetTranDayMonthInspectionData)
        Me.tableGetTransfersPrintDetail = New GetTransfersPrintDetailDataTable()
        MyBase.Tables.Add(Me.tableGetTransfersPrintDetail)
        Me.tableGetVehicleInspectionData = New GetVehicleInspectionDataDataTable()
        MyBase.Tables.Add(Me.tableGetVehicleInspectionData)
        Me.tableGetVoidDeliveryDocumentList = New GetVoidDeliveryDocumentListDataTable()
        MyBase.Tables.Add(Me.tableGetVoidDeliveryDocumentList)
        Me.tableGetVoidInvoiceList = New GetVoidInvoiceListDataTable()
        MyBase.Tables.Add(Me.tableGetVoidInvoiceList)
        Me.tableGetVoidReceiptsList = New GetVoidReceiptsListDataTable()
        MyBase.Tables.Add(Me.tableGetVoidReceiptsList)
        Me.tableGetVoidTransfersList = New GetVoidTransfersListDataTable()
        MyBase.Tables.Add(Me.tableGetVoidTransfersList)
        Me.tableUpdateMTDGallonData = New UpdateMTDGallonDataDataTable()
        MyBase.Tables.Add(Me.tableUpdateMTDGallonData)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGetAvailableDiscountsView() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGetBillOfLading() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGetBookingsLocations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGetCustomerARSummary() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGetCustomerBookingsView() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGetCustomerInquireAR() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGetCustomerInquireMain() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGetCustomerInvoiceRouteView() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGetCustomerNotes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGetCustomerRouteView() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGetCustomerSalesView() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGetCustomerSpecialPricingView() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGetCustomerSplits() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGetCustomerSplitsByLot() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGetCustomerSplitsView() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGetCustomerTankList() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGetDelDocPrintDetail() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGetDriverRouteList() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGetFavoriteItems() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGetFavoriteItemsEdit() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGetFavoriteItemsList() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGetFuelTaxesView() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGetFuelTaxExemptions() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGetFuelTaxExemptView() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGetFuelTaxItems() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGetHosePipingInspectionData() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGetIntDeptTransferPrintDetail() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGetInventory() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGetInventoryView() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGetInvoicePrintDetail() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGetItemDiscounts() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGetItems() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGetLaptopConfiguration() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGetLaptopSetupPageFour() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGetLaptopSetupPageOne() As Boolean
        Return false
    End Function
    
End Class
End Namespace
