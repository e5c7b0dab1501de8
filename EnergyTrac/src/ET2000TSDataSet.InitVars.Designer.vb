Partial Public Class ET2000TSDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableGetAvailableDiscountsView = CType(MyBase.Tables("GetAvailableDiscountsView"),GetAvailableDiscountsViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetAvailableDiscountsView) Is Nothing) Then
                Me.tableGetAvailableDiscountsView.InitVars
            End If
        End If
        Me.tableGetBillOfLading = CType(MyBase.Tables("GetBillOfLading"),GetBillOfLadingDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetBillOfLading) Is Nothing) Then
                Me.tableGetBillOfLading.InitVars
            End If
        End If
        Me.tableGetBookingsLocations = CType(MyBase.Tables("GetBookingsLocations"),GetBookingsLocationsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetBookingsLocations) Is Nothing) Then
                Me.tableGetBookingsLocations.InitVars
            End If
        End If
        Me.tableGetCustomerARSummary = CType(MyBase.Tables("GetCustomerARSummary"),GetCustomerARSummaryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetCustomerARSummary) Is Nothing) Then
                Me.tableGetCustomerARSummary.InitVars
            End If
        End If
        Me.tableGetCustomerBookingsView = CType(MyBase.Tables("GetCustomerBookingsView"),GetCustomerBookingsViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetCustomerBookingsView) Is Nothing) Then
                Me.tableGetCustomerBookingsView.InitVars
            End If
        End If
        Me.tableGetCustomerInquireAR = CType(MyBase.Tables("GetCustomerInquireAR"),GetCustomerInquireARDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetCustomerInquireAR) Is Nothing) Then
                Me.tableGetCustomerInquireAR.InitVars
            End If
        End If
        Me.tableGetCustomerInquireMain = CType(MyBase.Tables("GetCustomerInquireMain"),GetCustomerInquireMainDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetCustomerInquireMain) Is Nothing) Then
                Me.tableGetCustomerInquireMain.InitVars
            End If
        End If
        Me.tableGetCustomerInvoiceRouteView = CType(MyBase.Tables("GetCustomerInvoiceRouteView"),GetCustomerInvoiceRouteViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetCustomerInvoiceRouteView) Is Nothing) Then
                Me.tableGetCustomerInvoiceRouteView.InitVars
            End If
        End If
        Me.tableGetCustomerNotes = CType(MyBase.Tables("GetCustomerNotes"),GetCustomerNotesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetCustomerNotes) Is Nothing) Then
                Me.tableGetCustomerNotes.InitVars
            End If
        End If
        Me.tableGetCustomerRouteView = CType(MyBase.Tables("GetCustomerRouteView"),GetCustomerRouteViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetCustomerRouteView) Is Nothing) Then
                Me.tableGetCustomerRouteView.InitVars
            End If
        End If
        Me.tableGetCustomerSalesView = CType(MyBase.Tables("GetCustomerSalesView"),GetCustomerSalesViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetCustomerSalesView) Is Nothing) Then
                Me.tableGetCustomerSalesView.InitVars
            End If
        End If
        Me.tableGetCustomerSpecialPricingView = CType(MyBase.Tables("GetCustomerSpecialPricingView"),GetCustomerSpecialPricingViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetCustomerSpecialPricingView) Is Nothing) Then
                Me.tableGetCustomerSpecialPricingView.InitVars
            End If
        End If
        Me.tableGetCustomerSplits = CType(MyBase.Tables("GetCustomerSplits"),GetCustomerSplitsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetCustomerSplits) Is Nothing) Then
                Me.tableGetCustomerSplits.InitVars
            End If
        End If
        Me.tableGetCustomerSplitsByLot = CType(MyBase.Tables("GetCustomerSplitsByLot"),GetCustomerSplitsByLotDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetCustomerSplitsByLot) Is Nothing) Then
                Me.tableGetCustomerSplitsByLot.InitVars
            End If
        End If
        Me.tableGetCustomerSplitsView = CType(MyBase.Tables("GetCustomerSplitsView"),GetCustomerSplitsViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetCustomerSplitsView) Is Nothing) Then
                Me.tableGetCustomerSplitsView.InitVars
            End If
        End If
        Me.tableGetCustomerTankList = CType(MyBase.Tables("GetCustomerTankList"),GetCustomerTankListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetCustomerTankList) Is Nothing) Then
                Me.tableGetCustomerTankList.InitVars
            End If
        End If
        Me.tableGetDelDocPrintDetail = CType(MyBase.Tables("GetDelDocPrintDetail"),GetDelDocPrintDetailDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetDelDocPrintDetail) Is Nothing) Then
                Me.tableGetDelDocPrintDetail.InitVars
            End If
        End If
        Me.tableGetDriverRouteList = CType(MyBase.Tables("GetDriverRouteList"),GetDriverRouteListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetDriverRouteList) Is Nothing) Then
                Me.tableGetDriverRouteList.InitVars
            End If
        End If
        Me.tableGetFavoriteItems = CType(MyBase.Tables("GetFavoriteItems"),GetFavoriteItemsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetFavoriteItems) Is Nothing) Then
                Me.tableGetFavoriteItems.InitVars
            End If
        End If
        Me.tableGetFavoriteItemsEdit = CType(MyBase.Tables("GetFavoriteItemsEdit"),GetFavoriteItemsEditDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetFavoriteItemsEdit) Is Nothing) Then
                Me.tableGetFavoriteItemsEdit.InitVars
            End If
        End If
        Me.tableGetFavoriteItemsList = CType(MyBase.Tables("GetFavoriteItemsList"),GetFavoriteItemsListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetFavoriteItemsList) Is Nothing) Then
                Me.tableGetFavoriteItemsList.InitVars
            End If
        End If
        Me.tableGetFuelTaxesView = CType(MyBase.Tables("GetFuelTaxesView"),GetFuelTaxesViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetFuelTaxesView) Is Nothing) Then
                Me.tableGetFuelTaxesView.InitVars
            End If
        End If
        Me.tableGetFuelTaxExemptions = CType(MyBase.Tables("GetFuelTaxExemptions"),GetFuelTaxExemptionsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetFuelTaxExemptions) Is Nothing) Then
                Me.tableGetFuelTaxExemptions.InitVars
            End If
        End If
        Me.tableGetFuelTaxExemptView = CType(MyBase.Tables("GetFuelTaxExemptView"),GetFuelTaxExemptViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetFuelTaxExemptView) Is Nothing) Then
                Me.tableGetFuelTaxExemptView.InitVars
            End If
        End If
        Me.tableGetFuelTaxItems = CType(MyBase.Tables("GetFuelTaxItems"),GetFuelTaxItemsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetFuelTaxItems) Is Nothing) Then
                Me.tableGetFuelTaxItems.InitVars
            End If
        End If
        Me.tableGetHosePipingInspectionData = CType(MyBase.Tables("GetHosePipingInspectionData"),GetHosePipingInspectionDataDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetHosePipingInspectionData) Is Nothing) Then
                Me.tableGetHosePipingInspectionData.InitVars
            End If
        End If
        Me.tableGetIntDeptTransferPrintDetail = CType(MyBase.Tables("GetIntDeptTransferPrintDetail"),GetIntDeptTransferPrintDetailDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetIntDeptTransferPrintDetail) Is Nothing) Then
                Me.tableGetIntDeptTransferPrintDetail.InitVars
            End If
        End If
        Me.tableGetInventory = CType(MyBase.Tables("GetInventory"),GetInventoryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetInventory) Is Nothing) Then
                Me.tableGetInventory.InitVars
            End If
        End If
        Me.tableGetInventoryView = CType(MyBase.Tables("GetInventoryView"),GetInventoryViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetInventoryView) Is Nothing) Then
                Me.tableGetInventoryView.InitVars
            End If
        End If
        Me.tableGetInvoicePrintDetail = CType(MyBase.Tables("GetInvoicePrintDetail"),GetInvoicePrintDetailDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetInvoicePrintDetail) Is Nothing) Then
                Me.tableGetInvoicePrintDetail.InitVars
            End If
        End If
        Me.tableGetItemDiscounts = CType(MyBase.Tables("GetItemDiscounts"),GetItemDiscountsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetItemDiscounts) Is Nothing) Then
                Me.tableGetItemDiscounts.InitVars
            End If
        End If
        Me.tableGetItems = CType(MyBase.Tables("GetItems"),GetItemsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetItems) Is Nothing) Then
                Me.tableGetItems.InitVars
            End If
        End If
        Me.tableGetLaptopConfiguration = CType(MyBase.Tables("GetLaptopConfiguration"),GetLaptopConfigurationDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetLaptopConfiguration) Is Nothing) Then
                Me.tableGetLaptopConfiguration.InitVars
            End If
        End If
        Me.tableGetLaptopSetupPageFour = CType(MyBase.Tables("GetLaptopSetupPageFour"),GetLaptopSetupPageFourDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetLaptopSetupPageFour) Is Nothing) Then
                Me.tableGetLaptopSetupPageFour.InitVars
            End If
        End If
        Me.tableGetLaptopSetupPageOne = CType(MyBase.Tables("GetLaptopSetupPageOne"),GetLaptopSetupPageOneDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetLaptopSetupPageOne) Is Nothing) Then
                Me.tableGetLaptopSetupPageOne.InitVars
            End If
        End If
        Me.tableGetLaptopSetupPageThree = CType(MyBase.Tables("GetLaptopSetupPageThree"),GetLaptopSetupPageThreeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetLaptopSetupPageThree) Is Nothing) Then
                Me.tableGetLaptopSetupPageThree.InitVars
            End If
        End If
        Me.tableGetLaptopSetupPageTwo = CType(MyBase.Tables("GetLaptopSetupPageTwo"),GetLaptopSetupPageTwoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetLaptopSetupPageTwo) Is Nothing) Then
                Me.tableGetLaptopSetupPageTwo.InitVars
            End If
        End If
        Me.tableGetLaptopTermsMessage = CType(MyBase.Tables("GetLaptopTermsMessage"),GetLaptopTermsMessageDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetLaptopTermsMessage) Is Nothing) Then
                Me.tableGetLaptopTermsMessage.InitVars
            End If
        End If
        Me.tableGetLastInvoiceView = CType(MyBase.Tables("GetLastInvoiceView"),GetLastInvoiceViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetLastInvoiceView) Is Nothing) Then
                Me.tableGetLastInvoiceView.InitVars
            End If
        End If
        Me.tableGetMasterLocation = CType(MyBase.Tables("GetMasterLocation"),GetMasterLocationDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetMasterLocation) Is Nothing) Then
                Me.tableGetMasterLocation.InitVars
            End If
        End If
        Me.tableGetMeterItems = CType(MyBase.Tables("GetMeterItems"),GetMeterItemsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetMeterItems) Is Nothing) Then
                Me.tableGetMeterItems.InitVars
            End If
        End If
        Me.tableGetMTDGallonSummary = CType(MyBase.Tables("GetMTDGallonSummary"),GetMTDGallonSummaryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetMTDGallonSummary) Is Nothing) Then
                Me.tableGetMTDGallonSummary.InitVars
            End If
        End If
        Me.tableGetPrepaidFuelItems = CType(MyBase.Tables("GetPrepaidFuelItems"),GetPrepaidFuelItemsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetPrepaidFuelItems) Is Nothing) Then
                Me.tableGetPrepaidFuelItems.InitVars
            End If
        End If
        Me.tableGetPriceLevel = CType(MyBase.Tables("GetPriceLevel"),GetPriceLevelDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetPriceLevel) Is Nothing) Then
                Me.tableGetPriceLevel.InitVars
            End If
        End If
        Me.tableGetProductPrices = CType(MyBase.Tables("GetProductPrices"),GetProductPricesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetProductPrices) Is Nothing) Then
                Me.tableGetProductPrices.InitVars
            End If
        End If
        Me.tableGetProductPricesView = CType(MyBase.Tables("GetProductPricesView"),GetProductPricesViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetProductPricesView) Is Nothing) Then
                Me.tableGetProductPricesView.InitVars
            End If
        End If
        Me.tableGetRebuildData = CType(MyBase.Tables("GetRebuildData"),GetRebuildDataDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetRebuildData) Is Nothing) Then
                Me.tableGetRebuildData.InitVars
            End If
        End If
        Me.tableGetReceiptPrintDetail = CType(MyBase.Tables("GetReceiptPrintDetail"),GetReceiptPrintDetailDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetReceiptPrintDetail) Is Nothing) Then
                Me.tableGetReceiptPrintDetail.InitVars
            End If
        End If
        Me.tableGetRecentCustomerList = CType(MyBase.Tables("GetRecentCustomerList"),GetRecentCustomerListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetRecentCustomerList) Is Nothing) Then
                Me.tableGetRecentCustomerList.InitVars
            End If
        End If
        Me.tableGetReprintBOLData = CType(MyBase.Tables("GetReprintBOLData"),GetReprintBOLDataDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetReprintBOLData) Is Nothing) Then
                Me.tableGetReprintBOLData.InitVars
            End If
        End If
        Me.tableGetReprintBOLList = CType(MyBase.Tables("GetReprintBOLList"),GetReprintBOLListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetReprintBOLList) Is Nothing) Then
                Me.tableGetReprintBOLList.InitVars
            End If
        End If
        Me.tableGetReprintDelDocData = CType(MyBase.Tables("GetReprintDelDocData"),GetReprintDelDocDataDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetReprintDelDocData) Is Nothing) Then
                Me.tableGetReprintDelDocData.InitVars
            End If
        End If
        Me.tableGetReprintDeliveryDocumentList = CType(MyBase.Tables("GetReprintDeliveryDocumentList"),GetReprintDeliveryDocumentListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetReprintDeliveryDocumentList) Is Nothing) Then
                Me.tableGetReprintDeliveryDocumentList.InitVars
            End If
        End If
        Me.tableGetReprintInvoiceData = CType(MyBase.Tables("GetReprintInvoiceData"),GetReprintInvoiceDataDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetReprintInvoiceData) Is Nothing) Then
                Me.tableGetReprintInvoiceData.InitVars
            End If
        End If
        Me.tableGetReprintInvoiceList = CType(MyBase.Tables("GetReprintInvoiceList"),GetReprintInvoiceListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetReprintInvoiceList) Is Nothing) Then
                Me.tableGetReprintInvoiceList.InitVars
            End If
        End If
        Me.tableGetReprintReceiptsData = CType(MyBase.Tables("GetReprintReceiptsData"),GetReprintReceiptsDataDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetReprintReceiptsData) Is Nothing) Then
                Me.tableGetReprintReceiptsData.InitVars
            End If
        End If
        Me.tableGetReprintReceiptsList = CType(MyBase.Tables("GetReprintReceiptsList"),GetReprintReceiptsListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetReprintReceiptsList) Is Nothing) Then
                Me.tableGetReprintReceiptsList.InitVars
            End If
        End If
        Me.tableGetReprintSalesTaxData = CType(MyBase.Tables("GetReprintSalesTaxData"),GetReprintSalesTaxDataDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetReprintSalesTaxData) Is Nothing) Then
                Me.tableGetReprintSalesTaxData.InitVars
            End If
        End If
        Me.tableGetReprintTransfersData = CType(MyBase.Tables("GetReprintTransfersData"),GetReprintTransfersDataDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetReprintTransfersData) Is Nothing) Then
                Me.tableGetReprintTransfersData.InitVars
            End If
        End If
        Me.tableGetReprintTransfersList = CType(MyBase.Tables("GetReprintTransfersList"),GetReprintTransfersListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetReprintTransfersList) Is Nothing) Then
                Me.tableGetReprintTransfersList.InitVars
            End If
        End If
        Me.tableGetReUseFuelTaxes = CType(MyBase.Tables("GetReUseFuelTaxes"),GetReUseFuelTaxesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetReUseFuelTaxes) Is Nothing) Then
                Me.tableGetReUseFuelTaxes.InitVars
            End If
        End If
        Me.tableGetReUseTicket = CType(MyBase.Tables("GetReUseTicket"),GetReUseTicketDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetReUseTicket) Is Nothing) Then
                Me.tableGetReUseTicket.InitVars
            End If
        End If
        Me.tableGetRouteList = CType(MyBase.Tables("GetRouteList"),GetRouteListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetRouteList) Is Nothing) Then
                Me.tableGetRouteList.InitVars
            End If
        End If
        Me.tableGetRoutePrint = CType(MyBase.Tables("GetRoutePrint"),GetRoutePrintDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetRoutePrint) Is Nothing) Then
                Me.tableGetRoutePrint.InitVars
            End If
        End If
        Me.tableGetRouteSelectList = CType(MyBase.Tables("GetRouteSelectList"),GetRouteSelectListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetRouteSelectList) Is Nothing) Then
                Me.tableGetRouteSelectList.InitVars
            End If
        End If
        Me.tableGetRoutesLocations = CType(MyBase.Tables("GetRoutesLocations"),GetRoutesLocationsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetRoutesLocations) Is Nothing) Then
                Me.tableGetRoutesLocations.InitVars
            End If
        End If
        Me.tableGetRouteView = CType(MyBase.Tables("GetRouteView"),GetRouteViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetRouteView) Is Nothing) Then
                Me.tableGetRouteView.InitVars
            End If
        End If
        Me.tableGetRouteViewDS = CType(MyBase.Tables("GetRouteViewDS"),GetRouteViewDSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetRouteViewDS) Is Nothing) Then
                Me.tableGetRouteViewDS.InitVars
            End If
        End If
        Me.tableGetRouteViewNoDS = CType(MyBase.Tables("GetRouteViewNoDS"),GetRouteViewNoDSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetRouteViewNoDS) Is Nothing) Then
                Me.tableGetRouteViewNoDS.InitVars
            End If
        End If
        Me.tableGetSaleItemExclusion = CType(MyBase.Tables("GetSaleItemExclusion"),GetSaleItemExclusionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetSaleItemExclusion) Is Nothing) Then
                Me.tableGetSaleItemExclusion.InitVars
            End If
        End If
        Me.tableGetSalesJournalGalPrintDetail = CType(MyBase.Tables("GetSalesJournalGalPrintDetail"),GetSalesJournalGalPrintDetailDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetSalesJournalGalPrintDetail) Is Nothing) Then
                Me.tableGetSalesJournalGalPrintDetail.InitVars
            End If
        End If
        Me.tableGetSalesJournalGalPrintRebuild = CType(MyBase.Tables("GetSalesJournalGalPrintRebuild"),GetSalesJournalGalPrintRebuildDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetSalesJournalGalPrintRebuild) Is Nothing) Then
                Me.tableGetSalesJournalGalPrintRebuild.InitVars
            End If
        End If
        Me.tableGetSalesJournalInventory = CType(MyBase.Tables("GetSalesJournalInventory"),GetSalesJournalInventoryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetSalesJournalInventory) Is Nothing) Then
                Me.tableGetSalesJournalInventory.InitVars
            End If
        End If
        Me.tableGetSalesJournalReceiptPrintDetail = CType(MyBase.Tables("GetSalesJournalReceiptPrintDetail"),GetSalesJournalReceiptPrintDetailDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetSalesJournalReceiptPrintDetail) Is Nothing) Then
                Me.tableGetSalesJournalReceiptPrintDetail.InitVars
            End If
        End If
        Me.tableGetSalesJournalReceiptPrintRebuild = CType(MyBase.Tables("GetSalesJournalReceiptPrintRebuild"),GetSalesJournalReceiptPrintRebuildDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetSalesJournalReceiptPrintRebuild) Is Nothing) Then
                Me.tableGetSalesJournalReceiptPrintRebuild.InitVars
            End If
        End If
        Me.tableGetSalesJournalRemittancePrintDetail = CType(MyBase.Tables("GetSalesJournalRemittancePrintDetail"),GetSalesJournalRemittancePrintDetailDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetSalesJournalRemittancePrintDetail) Is Nothing) Then
                Me.tableGetSalesJournalRemittancePrintDetail.InitVars
            End If
        End If
        Me.tableGetSalesJournalSales = CType(MyBase.Tables("GetSalesJournalSales"),GetSalesJournalSalesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetSalesJournalSales) Is Nothing) Then
                Me.tableGetSalesJournalSales.InitVars
            End If
        End If
        Me.tableGetSalesJournalSalesGridDetail = CType(MyBase.Tables("GetSalesJournalSalesGridDetail"),GetSalesJournalSalesGridDetailDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetSalesJournalSalesGridDetail) Is Nothing) Then
                Me.tableGetSalesJournalSalesGridDetail.InitVars
            End If
        End If
        Me.tableGetSalesJournalSalesGridRebuild = CType(MyBase.Tables("GetSalesJournalSalesGridRebuild"),GetSalesJournalSalesGridRebuildDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetSalesJournalSalesGridRebuild) Is Nothing) Then
                Me.tableGetSalesJournalSalesGridRebuild.InitVars
            End If
        End If
        Me.tableGetSalesJournalSalesPrintDetail = CType(MyBase.Tables("GetSalesJournalSalesPrintDetail"),GetSalesJournalSalesPrintDetailDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetSalesJournalSalesPrintDetail) Is Nothing) Then
                Me.tableGetSalesJournalSalesPrintDetail.InitVars
            End If
        End If
        Me.tableGetSalesJournalSalesPrintRebuild = CType(MyBase.Tables("GetSalesJournalSalesPrintRebuild"),GetSalesJournalSalesPrintRebuildDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetSalesJournalSalesPrintRebuild) Is Nothing) Then
                Me.tableGetSalesJournalSalesPrintRebuild.InitVars
            End If
        End If
        Me.tableGetSalesJournalTransfers = CType(MyBase.Tables("GetSalesJournalTransfers"),GetSalesJournalTransfersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetSalesJournalTransfers) Is Nothing) Then
                Me.tableGetSalesJournalTransfers.InitVars
            End If
        End If
        Me.tableGetSalesTaxList = CType(MyBase.Tables("GetSalesTaxList"),GetSalesTaxListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetSalesTaxList) Is Nothing) Then
                Me.tableGetSalesTaxList.InitVars
            End If
        End If
        Me.tableGetSendReceiveData = CType(MyBase.Tables("GetSendReceiveData"),GetSendReceiveDataDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetSendReceiveData) Is Nothing) Then
                Me.tableGetSendReceiveData.InitVars
            End If
        End If
        Me.tableGetSendReceiveResultData = CType(MyBase.Tables("GetSendReceiveResultData"),GetSendReceiveResultDataDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetSendReceiveResultData) Is Nothing) Then
                Me.tableGetSendReceiveResultData.InitVars
            End If
        End If
        Me.tableGetSplitsLocations = CType(MyBase.Tables("GetSplitsLocations"),GetSplitsLocationsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetSplitsLocations) Is Nothing) Then
                Me.tableGetSplitsLocations.InitVars
            End If
        End If
        Me.tableGetStatusCodeItems = CType(MyBase.Tables("GetStatusCodeItems"),GetStatusCodeItemsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetStatusCodeItems) Is Nothing) Then
                Me.tableGetStatusCodeItems.InitVars
            End If
        End If
        Me.tableGetSubstituteItems = CType(MyBase.Tables("GetSubstituteItems"),GetSubstituteItemsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetSubstituteItems) Is Nothing) Then
                Me.tableGetSubstituteItems.InitVars
            End If
        End If
        Me.tableGetSubstituteSaleItems = CType(MyBase.Tables("GetSubstituteSaleItems"),GetSubstituteSaleItemsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetSubstituteSaleItems) Is Nothing) Then
                Me.tableGetSubstituteSaleItems.InitVars
            End If
        End If
        Me.tableGetSubstituteXRef = CType(MyBase.Tables("GetSubstituteXRef"),GetSubstituteXRefDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetSubstituteXRef) Is Nothing) Then
                Me.tableGetSubstituteXRef.InitVars
            End If
        End If
        Me.tableGetSystemLPItems = CType(MyBase.Tables("GetSystemLPItems"),GetSystemLPItemsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetSystemLPItems) Is Nothing) Then
                Me.tableGetSystemLPItems.InitVars
            End If
        End If
        Me.tableGetSystemSetupPageEight = CType(MyBase.Tables("GetSystemSetupPageEight"),GetSystemSetupPageEightDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetSystemSetupPageEight) Is Nothing) Then
                Me.tableGetSystemSetupPageEight.InitVars
            End If
        End If
        Me.tableGetSystemSetupPageFive = CType(MyBase.Tables("GetSystemSetupPageFive"),GetSystemSetupPageFiveDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetSystemSetupPageFive) Is Nothing) Then
                Me.tableGetSystemSetupPageFive.InitVars
            End If
        End If
        Me.tableGetSystemSetupPageOne = CType(MyBase.Tables("GetSystemSetupPageOne"),GetSystemSetupPageOneDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetSystemSetupPageOne) Is Nothing) Then
                Me.tableGetSystemSetupPageOne.InitVars
            End If
        End If
        Me.tableGetSystemSetupPageSeven = CType(MyBase.Tables("GetSystemSetupPageSeven"),GetSystemSetupPageSevenDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetSystemSetupPageSeven) Is Nothing) Then
                Me.tableGetSystemSetupPageSeven.InitVars
            End If
        End If
        Me.tableGetSystemSetupPageSix = CType(MyBase.Tables("GetSystemSetupPageSix"),GetSystemSetupPageSixDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetSystemSetupPageSix) Is Nothing) Then
                Me.tableGetSystemSetupPageSix.InitVars
            End If
        End If
        Me.tableGetSystemSetupPageTwo = CType(MyBase.Tables("GetSystemSetupPageTwo"),GetSystemSetupPageTwoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetSystemSetupPageTwo) Is Nothing) Then
                Me.tableGetSystemSetupPageTwo.InitVars
            End If
        End If
        Me.tableGetSystemSplPetro = CType(MyBase.Tables("GetSystemSplPetro"),GetSystemSplPetroDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetSystemSplPetro) Is Nothing) Then
                Me.tableGetSystemSplPetro.InitVars
            End If
        End If
        Me.tableGetTankWagonInventory = CType(MyBase.Tables("GetTankWagonInventory"),GetTankWagonInventoryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetTankWagonInventory) Is Nothing) Then
                Me.tableGetTankWagonInventory.InitVars
            End If
        End If
        Me.tableGetTermsCodesView = CType(MyBase.Tables("GetTermsCodesView"),GetTermsCodesViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetTermsCodesView) Is Nothing) Then
                Me.tableGetTermsCodesView.InitVars
            End If
        End If
        Me.tableGetTermsList = CType(MyBase.Tables("GetTermsList"),GetTermsListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetTermsList) Is Nothing) Then
                Me.tableGetTermsList.InitVars
            End If
        End If
        Me.tableGetTermsTotalDisplay = CType(MyBase.Tables("GetTermsTotalDisplay"),GetTermsTotalDisplayDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetTermsTotalDisplay) Is Nothing) Then
                Me.tableGetTermsTotalDisplay.InitVars
            End If
        End If
        Me.tableGetTicketInventory = CType(MyBase.Tables("GetTicketInventory"),GetTicketInventoryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetTicketInventory) Is Nothing) Then
                Me.tableGetTicketInventory.InitVars
            End If
        End If
        Me.tableGetTicketMessage = CType(MyBase.Tables("GetTicketMessage"),GetTicketMessageDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetTicketMessage) Is Nothing) Then
                Me.tableGetTicketMessage.InitVars
            End If
        End If
        Me.tableGetTranDayMonthInspectionData = CType(MyBase.Tables("GetTranDayMonthInspectionData"),GetTranDayMonthInspectionDataDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetTranDayMonthInspectionData) Is Nothing) Then
                Me.tableGetTranDayMonthInspectionData.InitVars
            End If
        End If
        Me.tableGetTransfersPrintDetail = CType(MyBase.Tables("GetTransfersPrintDetail"),GetTransfersPrintDetailDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetTransfersPrintDetail) Is Nothing) Then
                Me.tableGetTransfersPrintDetail.InitVars
            End If
        End If
        Me.tableGetVehicleInspectionData = CType(MyBase.Tables("GetVehicleInspectionData"),GetVehicleInspectionDataDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetVehicleInspectionData) Is Nothing) Then
                Me.tableGetVehicleInspectionData.InitVars
            End If
        End If
        Me.tableGetVoidDeliveryDocumentList = CType(MyBase.Tables("GetVoidDeliveryDocumentList"),GetVoidDeliveryDocumentListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetVoidDeliveryDocumentList) Is Nothing) Then
                Me.tableGetVoidDeliveryDocumentList.InitVars
            End If
        End If
        Me.tableGetVoidInvoiceList = CType(MyBase.Tables("GetVoidInvoiceList"),GetVoidInvoiceListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetVoidInvoiceList) Is Nothing) Then
                Me.tableGetVoidInvoiceList.InitVars
            End If
        End If
        Me.tableGetVoidReceiptsList = CType(MyBase.Tables("GetVoidReceiptsList"),GetVoidReceiptsListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetVoidReceiptsList) Is Nothing) Then
                Me.tableGetVoidReceiptsList.InitVars
            End If
        End If
        Me.tableGetVoidTransfersList = CType(MyBase.Tables("GetVoidTransfersList"),GetVoidTransfersListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetVoidTransfersList) Is Nothing) Then
                Me.tableGetVoidTransfersList.InitVars
            End If
        End If
        Me.tableUpdateMTDGallonData = CType(MyBase.Tables("UpdateMTDGallonData"),UpdateMTDGallonDataDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUpdateMTDGallonData) Is Nothing) Then
                Me.tableUpdateMTDGallonData.InitVars
            End If
        End If
    End Sub
    
End Class
