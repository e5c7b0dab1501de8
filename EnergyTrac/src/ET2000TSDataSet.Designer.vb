'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(True),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ET2000TSDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class ET2000TSDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableGetAvailableDiscountsView As GetAvailableDiscountsViewDataTable
    
    Private tableGetBillOfLading As GetBillOfLadingDataTable
    
    Private tableGetBookingsLocations As GetBookingsLocationsDataTable
    
    Private tableGetCustomerARSummary As GetCustomerARSummaryDataTable
    
    Private tableGetCustomerBookingsView As GetCustomerBookingsViewDataTable
    
    Private tableGetCustomerInquireAR As GetCustomerInquireARDataTable
    
    Private tableGetCustomerInquireMain As GetCustomerInquireMainDataTable
    
    Private tableGetCustomerInvoiceRouteView As GetCustomerInvoiceRouteViewDataTable
    
    Private tableGetCustomerNotes As GetCustomerNotesDataTable
    
    Private tableGetCustomerRouteView As GetCustomerRouteViewDataTable
    
    Private tableGetCustomerSalesView As GetCustomerSalesViewDataTable
    
    Private tableGetCustomerSpecialPricingView As GetCustomerSpecialPricingViewDataTable
    
    Private tableGetCustomerSplits As GetCustomerSplitsDataTable
    
    Private tableGetCustomerSplitsByLot As GetCustomerSplitsByLotDataTable
    
    Private tableGetCustomerSplitsView As GetCustomerSplitsViewDataTable
    
    Private tableGetCustomerTankList As GetCustomerTankListDataTable
    
    Private tableGetDelDocPrintDetail As GetDelDocPrintDetailDataTable
    
    Private tableGetDriverRouteList As GetDriverRouteListDataTable
    
    Private tableGetFavoriteItems As GetFavoriteItemsDataTable
    
    Private tableGetFavoriteItemsEdit As GetFavoriteItemsEditDataTable
    
    Private tableGetFavoriteItemsList As GetFavoriteItemsListDataTable
    
    Private tableGetFuelTaxesView As GetFuelTaxesViewDataTable
    
    Private tableGetFuelTaxExemptions As GetFuelTaxExemptionsDataTable
    
    Private tableGetFuelTaxExemptView As GetFuelTaxExemptViewDataTable
    
    Private tableGetFuelTaxItems As GetFuelTaxItemsDataTable
    
    Private tableGetHosePipingInspectionData As GetHosePipingInspectionDataDataTable
    
    Private tableGetIntDeptTransferPrintDetail As GetIntDeptTransferPrintDetailDataTable
    
    Private tableGetInventory As GetInventoryDataTable
    
    Private tableGetInventoryView As GetInventoryViewDataTable
    
    Private tableGetInvoicePrintDetail As GetInvoicePrintDetailDataTable
    
    Private tableGetItemDiscounts As GetItemDiscountsDataTable
    
    Private tableGetItems As GetItemsDataTable
    
    Private tableGetLaptopConfiguration As GetLaptopConfigurationDataTable
    
    Private tableGetLaptopSetupPageFour As GetLaptopSetupPageFourDataTable
    
    Private tableGetLaptopSetupPageOne As GetLaptopSetupPageOneDataTable
    
    Private tableGetLaptopSetupPageThree As GetLaptopSetupPageThreeDataTable
    
    Private tableGetLaptopSetupPageTwo As GetLaptopSetupPageTwoDataTable
    
    Private tableGetLaptopTermsMessage As GetLaptopTermsMessageDataTable
    
    Private tableGetLastInvoiceView As GetLastInvoiceViewDataTable
    
    Private tableGetMasterLocation As GetMasterLocationDataTable
    
    Private tableGetMeterItems As GetMeterItemsDataTable
    
    Private tableGetMTDGallonSummary As GetMTDGallonSummaryDataTable
    
    Private tableGetPrepaidFuelItems As GetPrepaidFuelItemsDataTable
    
    Private tableGetPriceLevel As GetPriceLevelDataTable
    
    Private tableGetProductPrices As GetProductPricesDataTable
    
    Private tableGetProductPricesView As GetProductPricesViewDataTable
    
    Private tableGetRebuildData As GetRebuildDataDataTable
    
    Private tableGetReceiptPrintDetail As GetReceiptPrintDetailDataTable
    
    Private tableGetRecentCustomerList As GetRecentCustomerListDataTable
    
    Private tableGetReprintBOLData As GetReprintBOLDataDataTable
    
    Private tableGetReprintBOLList As GetReprintBOLListDataTable
    
    Private tableGetReprintDelDocData As GetReprintDelDocDataDataTable
    
    Private tableGetReprintDeliveryDocumentList As GetReprintDeliveryDocumentListDataTable
    
    Private tableGetReprintInvoiceData As GetReprintInvoiceDataDataTable
    
    Private tableGetReprintInvoiceList As GetReprintInvoiceListDataTable
    
    Private tableGetReprintReceiptsData As GetReprintReceiptsDataDataTable
    
    Private tableGetReprintReceiptsList As GetReprintReceiptsListDataTable
    
    Private tableGetReprintSalesTaxData As GetReprintSalesTaxDataDataTable
    
    Private tableGetReprintTransfersData As GetReprintTransfersDataDataTable
    
    Private tableGetReprintTransfersList As GetReprintTransfersListDataTable
    
    Private tableGetReUseFuelTaxes As GetReUseFuelTaxesDataTable
    
    Private tableGetReUseTicket As GetReUseTicketDataTable
    
    Private tableGetRouteList As GetRouteListDataTable
    
    Private tableGetRoutePrint As GetRoutePrintDataTable
    
    Private tableGetRouteSelectList As GetRouteSelectListDataTable
    
    Private tableGetRoutesLocations As GetRoutesLocationsDataTable
    
    Private tableGetRouteView As GetRouteViewDataTable
    
    Private tableGetRouteViewDS As GetRouteViewDSDataTable
    
    Private tableGetRouteViewNoDS As GetRouteViewNoDSDataTable
    
    Private tableGetSaleItemExclusion As GetSaleItemExclusionDataTable
    
    Private tableGetSalesJournalGalPrintDetail As GetSalesJournalGalPrintDetailDataTable
    
    Private tableGetSalesJournalGalPrintRebuild As GetSalesJournalGalPrintRebuildDataTable
    
    Private tableGetSalesJournalInventory As GetSalesJournalInventoryDataTable
    
    Private tableGetSalesJournalReceiptPrintDetail As GetSalesJournalReceiptPrintDetailDataTable
    
    Private tableGetSalesJournalReceiptPrintRebuild As GetSalesJournalReceiptPrintRebuildDataTable
    
    Private tableGetSalesJournalRemittancePrintDetail As GetSalesJournalRemittancePrintDetailDataTable
    
    Private tableGetSalesJournalSales As GetSalesJournalSalesDataTable
    
    Private tableGetSalesJournalSalesGridDetail As GetSalesJournalSalesGridDetailDataTable
    
    Private tableGetSalesJournalSalesGridRebuild As GetSalesJournalSalesGridRebuildDataTable
    
    Private tableGetSalesJournalSalesPrintDetail As GetSalesJournalSalesPrintDetailDataTable
    
    Private tableGetSalesJournalSalesPrintRebuild As GetSalesJournalSalesPrintRebuildDataTable
    
    Private tableGetSalesJournalTransfers As GetSalesJournalTransfersDataTable
    
    Private tableGetSalesTaxList As GetSalesTaxListDataTable
    
    Private tableGetSendReceiveData As GetSendReceiveDataDataTable
    
    Private tableGetSendReceiveResultData As GetSendReceiveResultDataDataTable
    
    Private tableGetSplitsLocations As GetSplitsLocationsDataTable
    
    Private tableGetStatusCodeItems As GetStatusCodeItemsDataTable
    
    Private tableGetSubstituteItems As GetSubstituteItemsDataTable
    
    Private tableGetSubstituteSaleItems As GetSubstituteSaleItemsDataTable
    
    Private tableGetSubstituteXRef As GetSubstituteXRefDataTable
    
    Private tableGetSystemLPItems As GetSystemLPItemsDataTable
    
    Private tableGetSystemSetupPageEight As GetSystemSetupPageEightDataTable
    
    Private tableGetSystemSetupPageFive As GetSystemSetupPageFiveDataTable
    
    Private tableGetSystemSetupPageOne As GetSystemSetupPageOneDataTable
    
    Private tableGetSystemSetupPageSeven As GetSystemSetupPageSevenDataTable
    
    Private tableGetSystemSetupPageSix As GetSystemSetupPageSixDataTable
    
    Private tableGetSystemSetupPageTwo As GetSystemSetupPageTwoDataTable
    
    Private tableGetSystemSplPetro As GetSystemSplPetroDataTable
    
    Private tableGetTankWagonInventory As GetTankWagonInventoryDataTable
    
    Private tableGetTermsCodesView As GetTermsCodesViewDataTable
    
    Private tableGetTermsList As GetTermsListDataTable
    
    Private tableGetTermsTotalDisplay As GetTermsTotalDisplayDataTable
    
    Private tableGetTicketInventory As GetTicketInventoryDataTable
    
    Private tableGetTicketMessage As GetTicketMessageDataTable
    
    Private tableGetTranDayMonthInspectionData As GetTranDayMonthInspectionDataDataTable
    
    Private tableGetTransfersPrintDetail As GetTransfersPrintDetailDataTable
    
    Private tableGetVehicleInspectionData As GetVehicleInspectionDataDataTable
    
    Private tableGetVoidDeliveryDocumentList As GetVoidDeliveryDocumentListDataTable
    
    Private tableGetVoidInvoiceList As GetVoidInvoiceListDataTable
    
    Private tableGetVoidReceiptsList As GetVoidReceiptsListDataTable
    
    Private tableGetVoidTransfersList As GetVoidTransfersListDataTable
    
    Private tableUpdateMTDGallonData As UpdateMTDGallonDataDataTable
    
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
    
End Class
