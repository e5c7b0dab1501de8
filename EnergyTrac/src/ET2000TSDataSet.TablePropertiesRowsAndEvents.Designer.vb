Option Strict Off
Option Explicit On

Partial Public Class ET2000TSDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetSubstituteItems() As GetSubstituteItemsDataTable
        Get
            Return Me.tableGetSubstituteItems
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetSubstituteSaleItems() As GetSubstituteSaleItemsDataTable
        Get
            Return Me.tableGetSubstituteSaleItems
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetTermsList() As GetTermsListDataTable
        Get
            Return Me.tableGetTermsList
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetTermsTotalDisplay() As GetTermsTotalDisplayDataTable
        Get
            Return Me.tableGetTermsTotalDisplay
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetLaptopConfiguration() As GetLaptopConfigurationDataTable
        Get
            Return Me.tableGetLaptopConfiguration
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetLaptopSetupPageFour() As GetLaptopSetupPageFourDataTable
        Get
            Return Me.tableGetLaptopSetupPageFour
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetLaptopSetupPageOne() As GetLaptopSetupPageOneDataTable
        Get
            Return Me.tableGetLaptopSetupPageOne
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetTankWagonInventory() As GetTankWagonInventoryDataTable
        Get
            Return Me.tableGetTankWagonInventory
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetTermsCodesView() As GetTermsCodesViewDataTable
        Get
            Return Me.tableGetTermsCodesView
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetTicketInventory() As GetTicketInventoryDataTable
        Get
            Return Me.tableGetTicketInventory
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetTicketMessage() As GetTicketMessageDataTable
        Get
            Return Me.tableGetTicketMessage
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetLaptopSetupPageThree() As GetLaptopSetupPageThreeDataTable
        Get
            Return Me.tableGetLaptopSetupPageThree
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetLaptopSetupPageTwo() As GetLaptopSetupPageTwoDataTable
        Get
            Return Me.tableGetLaptopSetupPageTwo
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetSalesJournalSalesGridDetail() As GetSalesJournalSalesGridDetailDataTable
        Get
            Return Me.tableGetSalesJournalSalesGridDetail
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetSalesJournalSalesGridRebuild() As GetSalesJournalSalesGridRebuildDataTable
        Get
            Return Me.tableGetSalesJournalSalesGridRebuild
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetReUseTicket() As GetReUseTicketDataTable
        Get
            Return Me.tableGetReUseTicket
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetRouteList() As GetRouteListDataTable
        Get
            Return Me.tableGetRouteList
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetRoutePrint() As GetRoutePrintDataTable
        Get
            Return Me.tableGetRoutePrint
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetCustomerARSummary() As GetCustomerARSummaryDataTable
        Get
            Return Me.tableGetCustomerARSummary
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetCustomerBookingsView() As GetCustomerBookingsViewDataTable
        Get
            Return Me.tableGetCustomerBookingsView
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetCustomerInquireAR() As GetCustomerInquireARDataTable
        Get
            Return Me.tableGetCustomerInquireAR
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetCustomerInquireMain() As GetCustomerInquireMainDataTable
        Get
            Return Me.tableGetCustomerInquireMain
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetCustomerInvoiceRouteView() As GetCustomerInvoiceRouteViewDataTable
        Get
            Return Me.tableGetCustomerInvoiceRouteView
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetCustomerNotes() As GetCustomerNotesDataTable
        Get
            Return Me.tableGetCustomerNotes
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetCustomerRouteView() As GetCustomerRouteViewDataTable
        Get
            Return Me.tableGetCustomerRouteView
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetCustomerSalesView() As GetCustomerSalesViewDataTable
        Get
            Return Me.tableGetCustomerSalesView
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetCustomerSpecialPricingView() As GetCustomerSpecialPricingViewDataTable
        Get
            Return Me.tableGetCustomerSpecialPricingView
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetCustomerSplits() As GetCustomerSplitsDataTable
        Get
            Return Me.tableGetCustomerSplits
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetCustomerSplitsByLot() As GetCustomerSplitsByLotDataTable
        Get
            Return Me.tableGetCustomerSplitsByLot
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetCustomerSplitsView() As GetCustomerSplitsViewDataTable
        Get
            Return Me.tableGetCustomerSplitsView
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetCustomerTankList() As GetCustomerTankListDataTable
        Get
            Return Me.tableGetCustomerTankList
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetDelDocPrintDetail() As GetDelDocPrintDetailDataTable
        Get
            Return Me.tableGetDelDocPrintDetail
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetDriverRouteList() As GetDriverRouteListDataTable
        Get
            Return Me.tableGetDriverRouteList
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetFavoriteItems() As GetFavoriteItemsDataTable
        Get
            Return Me.tableGetFavoriteItems
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetFavoriteItemsEdit() As GetFavoriteItemsEditDataTable
        Get
            Return Me.tableGetFavoriteItemsEdit
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetFavoriteItemsList() As GetFavoriteItemsListDataTable
        Get
            Return Me.tableGetFavoriteItemsList
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetFuelTaxesView() As GetFuelTaxesViewDataTable
        Get
            Return Me.tableGetFuelTaxesView
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetFuelTaxExemptions() As GetFuelTaxExemptionsDataTable
        Get
            Return Me.tableGetFuelTaxExemptions
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetFuelTaxExemptView() As GetFuelTaxExemptViewDataTable
        Get
            Return Me.tableGetFuelTaxExemptView
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetFuelTaxItems() As GetFuelTaxItemsDataTable
        Get
            Return Me.tableGetFuelTaxItems
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetHosePipingInspectionData() As GetHosePipingInspectionDataDataTable
        Get
            Return Me.tableGetHosePipingInspectionData
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetIntDeptTransferPrintDetail() As GetIntDeptTransferPrintDetailDataTable
        Get
            Return Me.tableGetIntDeptTransferPrintDetail
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetInventory() As GetInventoryDataTable
        Get
            Return Me.tableGetInventory
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetInventoryView() As GetInventoryViewDataTable
        Get
            Return Me.tableGetInventoryView
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetInvoicePrintDetail() As GetInvoicePrintDetailDataTable
        Get
            Return Me.tableGetInvoicePrintDetail
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetItemDiscounts() As GetItemDiscountsDataTable
        Get
            Return Me.tableGetItemDiscounts
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetItems() As GetItemsDataTable
        Get
            Return Me.tableGetItems
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetLaptopTermsMessage() As GetLaptopTermsMessageDataTable
        Get
            Return Me.tableGetLaptopTermsMessage
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetLastInvoiceView() As GetLastInvoiceViewDataTable
        Get
            Return Me.tableGetLastInvoiceView
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetMasterLocation() As GetMasterLocationDataTable
        Get
            Return Me.tableGetMasterLocation
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetMeterItems() As GetMeterItemsDataTable
        Get
            Return Me.tableGetMeterItems
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetMTDGallonSummary() As GetMTDGallonSummaryDataTable
        Get
            Return Me.tableGetMTDGallonSummary
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetPrepaidFuelItems() As GetPrepaidFuelItemsDataTable
        Get
            Return Me.tableGetPrepaidFuelItems
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetPriceLevel() As GetPriceLevelDataTable
        Get
            Return Me.tableGetPriceLevel
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetProductPrices() As GetProductPricesDataTable
        Get
            Return Me.tableGetProductPrices
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetProductPricesView() As GetProductPricesViewDataTable
        Get
            Return Me.tableGetProductPricesView
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetRebuildData() As GetRebuildDataDataTable
        Get
            Return Me.tableGetRebuildData
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetReceiptPrintDetail() As GetReceiptPrintDetailDataTable
        Get
            Return Me.tableGetReceiptPrintDetail
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetRecentCustomerList() As GetRecentCustomerListDataTable
        Get
            Return Me.tableGetRecentCustomerList
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetReprintBOLData() As GetReprintBOLDataDataTable
        Get
            Return Me.tableGetReprintBOLData
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetReprintBOLList() As GetReprintBOLListDataTable
        Get
            Return Me.tableGetReprintBOLList
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetReprintDelDocData() As GetReprintDelDocDataDataTable
        Get
            Return Me.tableGetReprintDelDocData
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetReprintDeliveryDocumentList() As GetReprintDeliveryDocumentListDataTable
        Get
            Return Me.tableGetReprintDeliveryDocumentList
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetReprintInvoiceData() As GetReprintInvoiceDataDataTable
        Get
            Return Me.tableGetReprintInvoiceData
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetReprintInvoiceList() As GetReprintInvoiceListDataTable
        Get
            Return Me.tableGetReprintInvoiceList
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetReprintReceiptsData() As GetReprintReceiptsDataDataTable
        Get
            Return Me.tableGetReprintReceiptsData
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetReprintReceiptsList() As GetReprintReceiptsListDataTable
        Get
            Return Me.tableGetReprintReceiptsList
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetReprintSalesTaxData() As GetReprintSalesTaxDataDataTable
        Get
            Return Me.tableGetReprintSalesTaxData
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetReprintTransfersData() As GetReprintTransfersDataDataTable
        Get
            Return Me.tableGetReprintTransfersData
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetReprintTransfersList() As GetReprintTransfersListDataTable
        Get
            Return Me.tableGetReprintTransfersList
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetReUseFuelTaxes() As GetReUseFuelTaxesDataTable
        Get
            Return Me.tableGetReUseFuelTaxes
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetRouteSelectList() As GetRouteSelectListDataTable
        Get
            Return Me.tableGetRouteSelectList
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetRoutesLocations() As GetRoutesLocationsDataTable
        Get
            Return Me.tableGetRoutesLocations
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetRouteView() As GetRouteViewDataTable
        Get
            Return Me.tableGetRouteView
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetRouteViewDS() As GetRouteViewDSDataTable
        Get
            Return Me.tableGetRouteViewDS
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetRouteViewNoDS() As GetRouteViewNoDSDataTable
        Get
            Return Me.tableGetRouteViewNoDS
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetSaleItemExclusion() As GetSaleItemExclusionDataTable
        Get
            Return Me.tableGetSaleItemExclusion
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetSalesJournalGalPrintDetail() As GetSalesJournalGalPrintDetailDataTable
        Get
            Return Me.tableGetSalesJournalGalPrintDetail
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetSalesJournalGalPrintRebuild() As GetSalesJournalGalPrintRebuildDataTable
        Get
            Return Me.tableGetSalesJournalGalPrintRebuild
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetSalesJournalInventory() As GetSalesJournalInventoryDataTable
        Get
            Return Me.tableGetSalesJournalInventory
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetSalesJournalReceiptPrintDetail() As GetSalesJournalReceiptPrintDetailDataTable
        Get
            Return Me.tableGetSalesJournalReceiptPrintDetail
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetSalesJournalReceiptPrintRebuild() As GetSalesJournalReceiptPrintRebuildDataTable
        Get
            Return Me.tableGetSalesJournalReceiptPrintRebuild
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetSalesJournalRemittancePrintDetail() As GetSalesJournalRemittancePrintDetailDataTable
        Get
            Return Me.tableGetSalesJournalRemittancePrintDetail
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetSalesJournalSales() As GetSalesJournalSalesDataTable
        Get
            Return Me.tableGetSalesJournalSales
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetSalesJournalSalesPrintDetail() As GetSalesJournalSalesPrintDetailDataTable
        Get
            Return Me.tableGetSalesJournalSalesPrintDetail
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetSalesJournalSalesPrintRebuild() As GetSalesJournalSalesPrintRebuildDataTable
        Get
            Return Me.tableGetSalesJournalSalesPrintRebuild
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetSalesJournalTransfers() As GetSalesJournalTransfersDataTable
        Get
            Return Me.tableGetSalesJournalTransfers
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetSalesTaxList() As GetSalesTaxListDataTable
        Get
            Return Me.tableGetSalesTaxList
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetSendReceiveData() As GetSendReceiveDataDataTable
        Get
            Return Me.tableGetSendReceiveData
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetSendReceiveResultData() As GetSendReceiveResultDataDataTable
        Get
            Return Me.tableGetSendReceiveResultData
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetSplitsLocations() As GetSplitsLocationsDataTable
        Get
            Return Me.tableGetSplitsLocations
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetStatusCodeItems() As GetStatusCodeItemsDataTable
        Get
            Return Me.tableGetStatusCodeItems
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetSubstituteXRef() As GetSubstituteXRefDataTable
        Get
            Return Me.tableGetSubstituteXRef
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetSystemLPItems() As GetSystemLPItemsDataTable
        Get
            Return Me.tableGetSystemLPItems
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetSystemSetupPageEight() As GetSystemSetupPageEightDataTable
        Get
            Return Me.tableGetSystemSetupPageEight
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetSystemSetupPageFive() As GetSystemSetupPageFiveDataTable
        Get
            Return Me.tableGetSystemSetupPageFive
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetSystemSetupPageOne() As GetSystemSetupPageOneDataTable
        Get
            Return Me.tableGetSystemSetupPageOne
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetSystemSetupPageSeven() As GetSystemSetupPageSevenDataTable
        Get
            Return Me.tableGetSystemSetupPageSeven
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetSystemSetupPageSix() As GetSystemSetupPageSixDataTable
        Get
            Return Me.tableGetSystemSetupPageSix
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetSystemSetupPageTwo() As GetSystemSetupPageTwoDataTable
        Get
            Return Me.tableGetSystemSetupPageTwo
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetSystemSplPetro() As GetSystemSplPetroDataTable
        Get
            Return Me.tableGetSystemSplPetro
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetTranDayMonthInspectionData() As GetTranDayMonthInspectionDataDataTable
        Get
            Return Me.tableGetTranDayMonthInspectionData
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetTransfersPrintDetail() As GetTransfersPrintDetailDataTable
        Get
            Return Me.tableGetTransfersPrintDetail
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetVehicleInspectionData() As GetVehicleInspectionDataDataTable
        Get
            Return Me.tableGetVehicleInspectionData
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetVoidDeliveryDocumentList() As GetVoidDeliveryDocumentListDataTable
        Get
            Return Me.tableGetVoidDeliveryDocumentList
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetVoidInvoiceList() As GetVoidInvoiceListDataTable
        Get
            Return Me.tableGetVoidInvoiceList
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetVoidReceiptsList() As GetVoidReceiptsListDataTable
        Get
            Return Me.tableGetVoidReceiptsList
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetVoidTransfersList() As GetVoidTransfersListDataTable
        Get
            Return Me.tableGetVoidTransfersList
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property UpdateMTDGallonData() As UpdateMTDGallonDataDataTable
        Get
            Return Me.tableUpdateMTDGallonData
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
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
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ET2000TSDataSet = CType(MyBase.Clone,ET2000TSDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGetSubstituteItems() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGetSubstituteSaleItems() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGetTermsList() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGetTermsTotalDisplay() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGetTankWagonInventory() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGetTermsCodesView() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGetTicketInventory() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGetTicketMessage() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGetLaptopSetupPageThree() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGetLaptopSetupPageTwo() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGetSalesJournalSalesGridDetail() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGetSalesJournalSalesGridRebuild() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGetReUseTicket() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGetRouteList() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGetRoutePrint() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGetLaptopTermsMessage() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGetLastInvoiceView() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGetMasterLocation() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGetMeterItems() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGetMTDGallonSummary() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGetPrepaidFuelItems() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGetPriceLevel() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGetProductPrices() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGetProductPricesView() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGetRebuildData() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGetReceiptPrintDetail() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGetRecentCustomerList() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGetReprintBOLData() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGetReprintBOLList() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGetReprintDelDocData() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGetReprintDeliveryDocumentList() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGetReprintInvoiceData() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGetReprintInvoiceList() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGetReprintReceiptsData() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGetReprintReceiptsList() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGetReprintSalesTaxData() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGetReprintTransfersData() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGetReprintTransfersList() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGetReUseFuelTaxes() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGetRouteSelectList() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGetRoutesLocations() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGetRouteView() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGetRouteViewDS() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGetRouteViewNoDS() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGetSaleItemExclusion() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGetSalesJournalGalPrintDetail() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGetSalesJournalGalPrintRebuild() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGetSalesJournalInventory() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGetSalesJournalReceiptPrintDetail() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGetSalesJournalReceiptPrintRebuild() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGetSalesJournalRemittancePrintDetail() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGetSalesJournalSales() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGetSalesJournalSalesPrintDetail() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGetSalesJournalSalesPrintRebuild() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGetSalesJournalTransfers() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGetSalesTaxList() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGetSendReceiveData() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGetSendReceiveResultData() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGetSplitsLocations() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGetStatusCodeItems() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGetSubstituteXRef() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGetSystemLPItems() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGetSystemSetupPageEight() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGetSystemSetupPageFive() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGetSystemSetupPageOne() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGetSystemSetupPageSeven() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGetSystemSetupPageSix() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGetSystemSetupPageTwo() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGetSystemSplPetro() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGetTranDayMonthInspectionData() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGetTransfersPrintDetail() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGetVehicleInspectionData() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGetVoidDeliveryDocumentList() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGetVoidInvoiceList() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGetVoidReceiptsList() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGetVoidTransfersList() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeUpdateMTDGallonData() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As ET2000TSDataSet = New ET2000TSDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function

    Public Delegate Sub GetSubstituteItemsRowChangeEventHandler(ByVal sender As Object, ByVal e As GetSubstituteItemsRowChangeEvent)

    Public Delegate Sub GetSubstituteSaleItemsRowChangeEventHandler(ByVal sender As Object, ByVal e As GetSubstituteSaleItemsRowChangeEvent)

    Public Delegate Sub GetTermsListRowChangeEventHandler(ByVal sender As Object, ByVal e As GetTermsListRowChangeEvent)

    Public Delegate Sub GetTermsTotalDisplayRowChangeEventHandler(ByVal sender As Object, ByVal e As GetTermsTotalDisplayRowChangeEvent)

    Public Delegate Sub GetLaptopConfigurationRowChangeEventHandler(ByVal sender As Object, ByVal e As GetLaptopConfigurationRowChangeEvent)

    Public Delegate Sub GetLaptopSetupPageFourRowChangeEventHandler(ByVal sender As Object, ByVal e As GetLaptopSetupPageFourRowChangeEvent)

    Public Delegate Sub GetLaptopSetupPageOneRowChangeEventHandler(ByVal sender As Object, ByVal e As GetLaptopSetupPageOneRowChangeEvent)

    Public Delegate Sub GetTankWagonInventoryRowChangeEventHandler(ByVal sender As Object, ByVal e As GetTankWagonInventoryRowChangeEvent)

    Public Delegate Sub GetTermsCodesViewRowChangeEventHandler(ByVal sender As Object, ByVal e As GetTermsCodesViewRowChangeEvent)

    Public Delegate Sub GetTicketInventoryRowChangeEventHandler(ByVal sender As Object, ByVal e As GetTicketInventoryRowChangeEvent)

    Public Delegate Sub GetTicketMessageRowChangeEventHandler(ByVal sender As Object, ByVal e As GetTicketMessageRowChangeEvent)

    Public Delegate Sub GetLaptopSetupPageThreeRowChangeEventHandler(ByVal sender As Object, ByVal e As GetLaptopSetupPageThreeRowChangeEvent)

    Public Delegate Sub GetLaptopSetupPageTwoRowChangeEventHandler(ByVal sender As Object, ByVal e As GetLaptopSetupPageTwoRowChangeEvent)

    Public Delegate Sub GetSalesJournalSalesGridDetailRowChangeEventHandler(ByVal sender As Object, ByVal e As GetSalesJournalSalesGridDetailRowChangeEvent)

    Public Delegate Sub GetSalesJournalSalesGridRebuildRowChangeEventHandler(ByVal sender As Object, ByVal e As GetSalesJournalSalesGridRebuildRowChangeEvent)

    Public Delegate Sub GetReUseTicketRowChangeEventHandler(ByVal sender As Object, ByVal e As GetReUseTicketRowChangeEvent)

    Public Delegate Sub GetRouteListRowChangeEventHandler(ByVal sender As Object, ByVal e As GetRouteListRowChangeEvent)

    Public Delegate Sub GetRoutePrintRowChangeEventHandler(ByVal sender As Object, ByVal e As GetRoutePrintRowChangeEvent)

    Public Delegate Sub GetAvailableDiscountsViewRowChangeEventHandler(ByVal sender As Object, ByVal e As GetAvailableDiscountsViewRowChangeEvent)

    Public Delegate Sub GetBillOfLadingRowChangeEventHandler(ByVal sender As Object, ByVal e As GetBillOfLadingRowChangeEvent)

    Public Delegate Sub GetBookingsLocationsRowChangeEventHandler(ByVal sender As Object, ByVal e As GetBookingsLocationsRowChangeEvent)

    Public Delegate Sub GetCustomerARSummaryRowChangeEventHandler(ByVal sender As Object, ByVal e As GetCustomerARSummaryRowChangeEvent)

    Public Delegate Sub GetCustomerBookingsViewRowChangeEventHandler(ByVal sender As Object, ByVal e As GetCustomerBookingsViewRowChangeEvent)

    Public Delegate Sub GetCustomerInquireARRowChangeEventHandler(ByVal sender As Object, ByVal e As GetCustomerInquireARRowChangeEvent)

    Public Delegate Sub GetCustomerInquireMainRowChangeEventHandler(ByVal sender As Object, ByVal e As GetCustomerInquireMainRowChangeEvent)

    Public Delegate Sub GetCustomerInvoiceRouteViewRowChangeEventHandler(ByVal sender As Object, ByVal e As GetCustomerInvoiceRouteViewRowChangeEvent)

    Public Delegate Sub GetCustomerNotesRowChangeEventHandler(ByVal sender As Object, ByVal e As GetCustomerNotesRowChangeEvent)

    Public Delegate Sub GetCustomerRouteViewRowChangeEventHandler(ByVal sender As Object, ByVal e As GetCustomerRouteViewRowChangeEvent)

    Public Delegate Sub GetCustomerSalesViewRowChangeEventHandler(ByVal sender As Object, ByVal e As GetCustomerSalesViewRowChangeEvent)

    Public Delegate Sub GetCustomerSpecialPricingViewRowChangeEventHandler(ByVal sender As Object, ByVal e As GetCustomerSpecialPricingViewRowChangeEvent)

    Public Delegate Sub GetCustomerSplitsRowChangeEventHandler(ByVal sender As Object, ByVal e As GetCustomerSplitsRowChangeEvent)

    Public Delegate Sub GetCustomerSplitsByLotRowChangeEventHandler(ByVal sender As Object, ByVal e As GetCustomerSplitsByLotRowChangeEvent)

    Public Delegate Sub GetCustomerSplitsViewRowChangeEventHandler(ByVal sender As Object, ByVal e As GetCustomerSplitsViewRowChangeEvent)

    Public Delegate Sub GetCustomerTankListRowChangeEventHandler(ByVal sender As Object, ByVal e As GetCustomerTankListRowChangeEvent)

    Public Delegate Sub GetDelDocPrintDetailRowChangeEventHandler(ByVal sender As Object, ByVal e As GetDelDocPrintDetailRowChangeEvent)

    Public Delegate Sub GetDriverRouteListRowChangeEventHandler(ByVal sender As Object, ByVal e As GetDriverRouteListRowChangeEvent)

    Public Delegate Sub GetFavoriteItemsRowChangeEventHandler(ByVal sender As Object, ByVal e As GetFavoriteItemsRowChangeEvent)

    Public Delegate Sub GetFavoriteItemsEditRowChangeEventHandler(ByVal sender As Object, ByVal e As GetFavoriteItemsEditRowChangeEvent)

    Public Delegate Sub GetFavoriteItemsListRowChangeEventHandler(ByVal sender As Object, ByVal e As GetFavoriteItemsListRowChangeEvent)

    Public Delegate Sub GetFuelTaxesViewRowChangeEventHandler(ByVal sender As Object, ByVal e As GetFuelTaxesViewRowChangeEvent)

    Public Delegate Sub GetFuelTaxExemptionsRowChangeEventHandler(ByVal sender As Object, ByVal e As GetFuelTaxExemptionsRowChangeEvent)

    Public Delegate Sub GetFuelTaxExemptViewRowChangeEventHandler(ByVal sender As Object, ByVal e As GetFuelTaxExemptViewRowChangeEvent)

    Public Delegate Sub GetFuelTaxItemsRowChangeEventHandler(ByVal sender As Object, ByVal e As GetFuelTaxItemsRowChangeEvent)

    Public Delegate Sub GetHosePipingInspectionDataRowChangeEventHandler(ByVal sender As Object, ByVal e As GetHosePipingInspectionDataRowChangeEvent)

    Public Delegate Sub GetIntDeptTransferPrintDetailRowChangeEventHandler(ByVal sender As Object, ByVal e As GetIntDeptTransferPrintDetailRowChangeEvent)

    Public Delegate Sub GetInventoryRowChangeEventHandler(ByVal sender As Object, ByVal e As GetInventoryRowChangeEvent)

    Public Delegate Sub GetInventoryViewRowChangeEventHandler(ByVal sender As Object, ByVal e As GetInventoryViewRowChangeEvent)

    Public Delegate Sub GetInvoicePrintDetailRowChangeEventHandler(ByVal sender As Object, ByVal e As GetInvoicePrintDetailRowChangeEvent)

    Public Delegate Sub GetItemDiscountsRowChangeEventHandler(ByVal sender As Object, ByVal e As GetItemDiscountsRowChangeEvent)

    Public Delegate Sub GetItemsRowChangeEventHandler(ByVal sender As Object, ByVal e As GetItemsRowChangeEvent)

    Public Delegate Sub GetLaptopTermsMessageRowChangeEventHandler(ByVal sender As Object, ByVal e As GetLaptopTermsMessageRowChangeEvent)

    Public Delegate Sub GetLastInvoiceViewRowChangeEventHandler(ByVal sender As Object, ByVal e As GetLastInvoiceViewRowChangeEvent)

    Public Delegate Sub GetMasterLocationRowChangeEventHandler(ByVal sender As Object, ByVal e As GetMasterLocationRowChangeEvent)

    Public Delegate Sub GetMeterItemsRowChangeEventHandler(ByVal sender As Object, ByVal e As GetMeterItemsRowChangeEvent)

    Public Delegate Sub GetMTDGallonSummaryRowChangeEventHandler(ByVal sender As Object, ByVal e As GetMTDGallonSummaryRowChangeEvent)

    Public Delegate Sub GetPrepaidFuelItemsRowChangeEventHandler(ByVal sender As Object, ByVal e As GetPrepaidFuelItemsRowChangeEvent)

    Public Delegate Sub GetPriceLevelRowChangeEventHandler(ByVal sender As Object, ByVal e As GetPriceLevelRowChangeEvent)

    Public Delegate Sub GetProductPricesRowChangeEventHandler(ByVal sender As Object, ByVal e As GetProductPricesRowChangeEvent)

    Public Delegate Sub GetProductPricesViewRowChangeEventHandler(ByVal sender As Object, ByVal e As GetProductPricesViewRowChangeEvent)

    Public Delegate Sub GetRebuildDataRowChangeEventHandler(ByVal sender As Object, ByVal e As GetRebuildDataRowChangeEvent)

    Public Delegate Sub GetReceiptPrintDetailRowChangeEventHandler(ByVal sender As Object, ByVal e As GetReceiptPrintDetailRowChangeEvent)

    Public Delegate Sub GetRecentCustomerListRowChangeEventHandler(ByVal sender As Object, ByVal e As GetRecentCustomerListRowChangeEvent)

    Public Delegate Sub GetReprintBOLDataRowChangeEventHandler(ByVal sender As Object, ByVal e As GetReprintBOLDataRowChangeEvent)

    Public Delegate Sub GetReprintBOLListRowChangeEventHandler(ByVal sender As Object, ByVal e As GetReprintBOLListRowChangeEvent)

    Public Delegate Sub GetReprintDelDocDataRowChangeEventHandler(ByVal sender As Object, ByVal e As GetReprintDelDocDataRowChangeEvent)

    Public Delegate Sub GetReprintDeliveryDocumentListRowChangeEventHandler(ByVal sender As Object, ByVal e As GetReprintDeliveryDocumentListRowChangeEvent)

    Public Delegate Sub GetReprintInvoiceDataRowChangeEventHandler(ByVal sender As Object, ByVal e As GetReprintInvoiceDataRowChangeEvent)

    Public Delegate Sub GetReprintInvoiceListRowChangeEventHandler(ByVal sender As Object, ByVal e As GetReprintInvoiceListRowChangeEvent)

    Public Delegate Sub GetReprintReceiptsDataRowChangeEventHandler(ByVal sender As Object, ByVal e As GetReprintReceiptsDataRowChangeEvent)

    Public Delegate Sub GetReprintReceiptsListRowChangeEventHandler(ByVal sender As Object, ByVal e As GetReprintReceiptsListRowChangeEvent)

    Public Delegate Sub GetReprintSalesTaxDataRowChangeEventHandler(ByVal sender As Object, ByVal e As GetReprintSalesTaxDataRowChangeEvent)

    Public Delegate Sub GetReprintTransfersDataRowChangeEventHandler(ByVal sender As Object, ByVal e As GetReprintTransfersDataRowChangeEvent)

    Public Delegate Sub GetReprintTransfersListRowChangeEventHandler(ByVal sender As Object, ByVal e As GetReprintTransfersListRowChangeEvent)

    Public Delegate Sub GetReUseFuelTaxesRowChangeEventHandler(ByVal sender As Object, ByVal e As GetReUseFuelTaxesRowChangeEvent)

    Public Delegate Sub GetRouteSelectListRowChangeEventHandler(ByVal sender As Object, ByVal e As GetRouteSelectListRowChangeEvent)

    Public Delegate Sub GetRoutesLocationsRowChangeEventHandler(ByVal sender As Object, ByVal e As GetRoutesLocationsRowChangeEvent)

    Public Delegate Sub GetRouteViewRowChangeEventHandler(ByVal sender As Object, ByVal e As GetRouteViewRowChangeEvent)

    Public Delegate Sub GetRouteViewDSRowChangeEventHandler(ByVal sender As Object, ByVal e As GetRouteViewDSRowChangeEvent)

    Public Delegate Sub GetRouteViewNoDSRowChangeEventHandler(ByVal sender As Object, ByVal e As GetRouteViewNoDSRowChangeEvent)

    Public Delegate Sub GetSaleItemExclusionRowChangeEventHandler(ByVal sender As Object, ByVal e As GetSaleItemExclusionRowChangeEvent)

    Public Delegate Sub GetSalesJournalGalPrintDetailRowChangeEventHandler(ByVal sender As Object, ByVal e As GetSalesJournalGalPrintDetailRowChangeEvent)

    Public Delegate Sub GetSalesJournalGalPrintRebuildRowChangeEventHandler(ByVal sender As Object, ByVal e As GetSalesJournalGalPrintRebuildRowChangeEvent)

    Public Delegate Sub GetSalesJournalInventoryRowChangeEventHandler(ByVal sender As Object, ByVal e As GetSalesJournalInventoryRowChangeEvent)

    Public Delegate Sub GetSalesJournalReceiptPrintDetailRowChangeEventHandler(ByVal sender As Object, ByVal e As GetSalesJournalReceiptPrintDetailRowChangeEvent)

    Public Delegate Sub GetSalesJournalReceiptPrintRebuildRowChangeEventHandler(ByVal sender As Object, ByVal e As GetSalesJournalReceiptPrintRebuildRowChangeEvent)

    Public Delegate Sub GetSalesJournalRemittancePrintDetailRowChangeEventHandler(ByVal sender As Object, ByVal e As GetSalesJournalRemittancePrintDetailRowChangeEvent)

    Public Delegate Sub GetSalesJournalSalesRowChangeEventHandler(ByVal sender As Object, ByVal e As GetSalesJournalSalesRowChangeEvent)

    Public Delegate Sub GetSalesJournalSalesPrintDetailRowChangeEventHandler(ByVal sender As Object, ByVal e As GetSalesJournalSalesPrintDetailRowChangeEvent)

    Public Delegate Sub GetSalesJournalSalesPrintRebuildRowChangeEventHandler(ByVal sender As Object, ByVal e As GetSalesJournalSalesPrintRebuildRowChangeEvent)

    Public Delegate Sub GetSalesJournalTransfersRowChangeEventHandler(ByVal sender As Object, ByVal e As GetSalesJournalTransfersRowChangeEvent)

    Public Delegate Sub GetSalesTaxListRowChangeEventHandler(ByVal sender As Object, ByVal e As GetSalesTaxListRowChangeEvent)

    Public Delegate Sub GetSendReceiveDataRowChangeEventHandler(ByVal sender As Object, ByVal e As GetSendReceiveDataRowChangeEvent)

    Public Delegate Sub GetSendReceiveResultDataRowChangeEventHandler(ByVal sender As Object, ByVal e As GetSendReceiveResultDataRowChangeEvent)

    Public Delegate Sub GetSplitsLocationsRowChangeEventHandler(ByVal sender As Object, ByVal e As GetSplitsLocationsRowChangeEvent)

    Public Delegate Sub GetStatusCodeItemsRowChangeEventHandler(ByVal sender As Object, ByVal e As GetStatusCodeItemsRowChangeEvent)

    Public Delegate Sub GetSubstituteXRefRowChangeEventHandler(ByVal sender As Object, ByVal e As GetSubstituteXRefRowChangeEvent)

    Public Delegate Sub GetSystemLPItemsRowChangeEventHandler(ByVal sender As Object, ByVal e As GetSystemLPItemsRowChangeEvent)

    Public Delegate Sub GetSystemSetupPageEightRowChangeEventHandler(ByVal sender As Object, ByVal e As GetSystemSetupPageEightRowChangeEvent)

    Public Delegate Sub GetSystemSetupPageFiveRowChangeEventHandler(ByVal sender As Object, ByVal e As GetSystemSetupPageFiveRowChangeEvent)

    Public Delegate Sub GetSystemSetupPageOneRowChangeEventHandler(ByVal sender As Object, ByVal e As GetSystemSetupPageOneRowChangeEvent)

    Public Delegate Sub GetSystemSetupPageSevenRowChangeEventHandler(ByVal sender As Object, ByVal e As GetSystemSetupPageSevenRowChangeEvent)

    Public Delegate Sub GetSystemSetupPageSixRowChangeEventHandler(ByVal sender As Object, ByVal e As GetSystemSetupPageSixRowChangeEvent)

    Public Delegate Sub GetSystemSetupPageTwoRowChangeEventHandler(ByVal sender As Object, ByVal e As GetSystemSetupPageTwoRowChangeEvent)

    Public Delegate Sub GetSystemSplPetroRowChangeEventHandler(ByVal sender As Object, ByVal e As GetSystemSplPetroRowChangeEvent)

    Public Delegate Sub GetTranDayMonthInspectionDataRowChangeEventHandler(ByVal sender As Object, ByVal e As GetTranDayMonthInspectionDataRowChangeEvent)

    Public Delegate Sub GetTransfersPrintDetailRowChangeEventHandler(ByVal sender As Object, ByVal e As GetTransfersPrintDetailRowChangeEvent)

    Public Delegate Sub GetVehicleInspectionDataRowChangeEventHandler(ByVal sender As Object, ByVal e As GetVehicleInspectionDataRowChangeEvent)

    Public Delegate Sub GetVoidDeliveryDocumentListRowChangeEventHandler(ByVal sender As Object, ByVal e As GetVoidDeliveryDocumentListRowChangeEvent)

    Public Delegate Sub GetVoidInvoiceListRowChangeEventHandler(ByVal sender As Object, ByVal e As GetVoidInvoiceListRowChangeEvent)

    Public Delegate Sub GetVoidReceiptsListRowChangeEventHandler(ByVal sender As Object, ByVal e As GetVoidReceiptsListRowChangeEvent)

    Public Delegate Sub GetVoidTransfersListRowChangeEventHandler(ByVal sender As Object, ByVal e As GetVoidTransfersListRowChangeEvent)

    Public Delegate Sub UpdateMTDGallonDataRowChangeEventHandler(ByVal sender As Object, ByVal e As UpdateMTDGallonDataRowChangeEvent)
    
    Partial Public Class GetSubstituteItemsRow
        Inherits Global.System.Data.DataRow
        
        Private tableGetSubstituteItems As GetSubstituteItemsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetSubstituteItems = CType(Me.Table,GetSubstituteItemsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property item_no() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetSubstituteItems.item_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'item_no' in table 'GetSubstituteItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSubstituteItems.item_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property indesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetSubstituteItems.indescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'indesc' in table 'GetSubstituteItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSubstituteItems.indescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isitem_noNull() As Boolean
            Return Me.IsNull(Me.tableGetSubstituteItems.item_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setitem_noNull()
            Me(Me.tableGetSubstituteItems.item_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsindescNull() As Boolean
            Return Me.IsNull(Me.tableGetSubstituteItems.indescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetindescNull()
            Me(Me.tableGetSubstituteItems.indescColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    Partial Public Class GetSubstituteItemsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetSubstituteItemsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetSubstituteItemsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetSubstituteItemsRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetSubstituteSaleItemsRow
        Inherits Global.System.Data.DataRow
        
        Private tableGetSubstituteSaleItems As GetSubstituteSaleItemsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetSubstituteSaleItems = CType(Me.Table,GetSubstituteSaleItemsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property item_no() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetSubstituteSaleItems.item_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'item_no' in table 'GetSubstituteSaleItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSubstituteSaleItems.item_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property indesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetSubstituteSaleItems.indescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'indesc' in table 'GetSubstituteSaleItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSubstituteSaleItems.indescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isitem_noNull() As Boolean
            Return Me.IsNull(Me.tableGetSubstituteSaleItems.item_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setitem_noNull()
            Me(Me.tableGetSubstituteSaleItems.item_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsindescNull() As Boolean
            Return Me.IsNull(Me.tableGetSubstituteSaleItems.indescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetindescNull()
            Me(Me.tableGetSubstituteSaleItems.indescColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    Partial Public Class GetSubstituteSaleItemsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetSubstituteSaleItemsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetSubstituteSaleItemsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetSubstituteSaleItemsRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetTermsListRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetTermsListRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetTermsListRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetTermsListRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetTermsTotalDisplayRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetTermsTotalDisplayRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetTermsTotalDisplayRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetTermsTotalDisplayRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetLaptopConfigurationRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetLaptopConfiguration = CType(Me.Table,GetLaptopConfigurationDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property intID() As Integer
            Get
                Return CType(Me(Me.tableGetLaptopConfiguration.intIDColumn),Integer)
            End Get
            Set
                Me(Me.tableGetLaptopConfiguration.intIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrID() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetLaptopConfiguration.chrIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrID' in table 'GetLaptopConfiguration' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetLaptopConfiguration.chrIDColumn) = value
            End Set
        End Property
    End Class
    
    Partial Public Class GetLaptopConfigurationRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetLaptopConfigurationRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetLaptopConfigurationRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetLaptopConfigurationRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetLaptopSetupPageFourRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetLaptopSetupPageFourRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetLaptopSetupPageFourRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetLaptopSetupPageFourRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetLaptopSetupPageOneRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetLaptopSetupPageOneRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetLaptopSetupPageOneRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetLaptopSetupPageOneRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetTankWagonInventoryRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetTankWagonInventory = CType(Me.Table,GetTankWagonInventoryDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Item_No() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetTankWagonInventory.Item_NoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Item No' in table 'GetTankWagonInventory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetTankWagonInventory.Item_NoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetTankWagonInventory.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'GetTankWagonInventory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetTankWagonInventory.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Balance__Last_Load_() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetTankWagonInventory._Balance__Last_Load_Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Balance (Last Load)' in table 'GetTankWagonInventory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetTankWagonInventory._Balance__Last_Load_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Current_Inventory() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetTankWagonInventory.Current_InventoryColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Current Inventory' in table 'GetTankWagonInventory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetTankWagonInventory.Current_InventoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItem_NoNull() As Boolean
            Return Me.IsNull(Me.tableGetTankWagonInventory.Item_NoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItem_NoNull()
            Me(Me.tableGetTankWagonInventory.Item_NoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableGetTankWagonInventory.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescriptionNull()
            Me(Me.tableGetTankWagonInventory.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    Partial Public Class GetTankWagonInventoryRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetTankWagonInventoryRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetTankWagonInventoryRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetTankWagonInventoryRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetTermsCodesViewRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetTermsCodesViewRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetTermsCodesViewRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetTermsCodesViewRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetTicketInventoryRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetTicketInventoryRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetTicketInventoryRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetTicketInventoryRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetTicketMessageRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetTicketMessageRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetTicketMessageRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetTicketMessageRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetLaptopSetupPageThreeRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetLaptopSetupPageThreeRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetLaptopSetupPageThreeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetLaptopSetupPageThreeRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetLaptopSetupPageTwoRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrParamDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetLaptopSetupPageTwo.chrParamDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrParamDesc' in table 'GetLaptopSetupPageTwo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetLaptopSetupPageTwo.chrParamDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrParamValue() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetLaptopSetupPageTwo.chrParamValueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrParamValue' in table 'GetLaptopSetupPageTwo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetLaptopSetupPageTwo.chrParamValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrParamType() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetLaptopSetupPageTwo.chrParamTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrParamType' in table 'GetLaptopSetupPageTwo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetLaptopSetupPageTwo.chrParamTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property intDisplaySize() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGetLaptopSetupPageTwo.intDisplaySizeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'intDisplaySize' in table 'GetLaptopSetupPageTwo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetLaptopSetupPageTwo.intDisplaySizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property intSortOrder() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGetLaptopSetupPageTwo.intSortOrderColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'intSortOrder' in table 'GetLaptopSetupPageTwo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetLaptopSetupPageTwo.intSortOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property intPageNumber() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGetLaptopSetupPageTwo.intPageNumberColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'intPageNumber' in table 'GetLaptopSetupPageTwo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetLaptopSetupPageTwo.intPageNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrValidationCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetLaptopSetupPageTwo.chrValidationCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrValidationCode' in table 'GetLaptopSetupPageTwo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetLaptopSetupPageTwo.chrValidationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrShowValidation() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetLaptopSetupPageTwo.chrShowValidationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrShowValidation' in table 'GetLaptopSetupPageTwo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetLaptopSetupPageTwo.chrShowValidationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrIDNull() As Boolean
            Return Me.IsNull(Me.tableGetLaptopSetupPageTwo.chrIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrIDNull()
            Me(Me.tableGetLaptopSetupPageTwo.chrIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrParamDescNull() As Boolean
            Return Me.IsNull(Me.tableGetLaptopSetupPageTwo.chrParamDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrParamDescNull()
            Me(Me.tableGetLaptopSetupPageTwo.chrParamDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrParamValueNull() As Boolean
            Return Me.IsNull(Me.tableGetLaptopSetupPageTwo.chrParamValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrParamValueNull()
            Me(Me.tableGetLaptopSetupPageTwo.chrParamValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrParamTypeNull() As Boolean
            Return Me.IsNull(Me.tableGetLaptopSetupPageTwo.chrParamTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrParamTypeNull()
            Me(Me.tableGetLaptopSetupPageTwo.chrParamTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsintDisplaySizeNull() As Boolean
            Return Me.IsNull(Me.tableGetLaptopSetupPageTwo.intDisplaySizeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetintDisplaySizeNull()
            Me(Me.tableGetLaptopSetupPageTwo.intDisplaySizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsintSortOrderNull() As Boolean
            Return Me.IsNull(Me.tableGetLaptopSetupPageTwo.intSortOrderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetintSortOrderNull()
            Me(Me.tableGetLaptopSetupPageTwo.intSortOrderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsintPageNumberNull() As Boolean
            Return Me.IsNull(Me.tableGetLaptopSetupPageTwo.intPageNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetintPageNumberNull()
            Me(Me.tableGetLaptopSetupPageTwo.intPageNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrValidationCodeNull() As Boolean
            Return Me.IsNull(Me.tableGetLaptopSetupPageTwo.chrValidationCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrValidationCodeNull()
            Me(Me.tableGetLaptopSetupPageTwo.chrValidationCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrShowValidationNull() As Boolean
            Return Me.IsNull(Me.tableGetLaptopSetupPageTwo.chrShowValidationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrShowValidationNull()
            Me(Me.tableGetLaptopSetupPageTwo.chrShowValidationColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    Partial Public Class GetLaptopSetupPageTwoRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetLaptopSetupPageTwoRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetLaptopSetupPageTwoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetLaptopSetupPageTwoRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetSalesJournalSalesGridDetailRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetSalesJournalSalesGridDetail = CType(Me.Table,GetSalesJournalSalesGridDetailDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property intKey() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalSalesGridDetail.intKeyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'intKey' in table 'GetSalesJournalSalesGridDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalSalesGridDetail.intKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CoopName() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalSalesGridDetail.CoopNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CoopName' in table 'GetSalesJournalSalesGridDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalSalesGridDetail.CoopNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CoopAddr1() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalSalesGridDetail.CoopAddr1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CoopAddr1' in table 'GetSalesJournalSalesGridDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalSalesGridDetail.CoopAddr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CoopAddr2() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalSalesGridDetail.CoopAddr2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CoopAddr2' in table 'GetSalesJournalSalesGridDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalSalesGridDetail.CoopAddr2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BillingDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalSalesGridDetail.BillingDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillingDate' in table 'GetSalesJournalSalesGridDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalSalesGridDetail.BillingDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BillingTime() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalSalesGridDetail.BillingTimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillingTime' in table 'GetSalesJournalSalesGridDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalSalesGridDetail.BillingTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Driver() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalSalesGridDetail.DriverColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Driver' in table 'GetSalesJournalSalesGridDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalSalesGridDetail.DriverColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DetailLine() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalSalesGridDetail.DetailLineColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DetailLine' in table 'GetSalesJournalSalesGridDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalSalesGridDetail.DetailLineColumn) = value
            End Set
        End Property
    End Class
    
    Partial Public Class GetSalesJournalSalesGridDetailRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetSalesJournalSalesGridDetailRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetSalesJournalSalesGridDetailRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetSalesJournalSalesGridDetailRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetSalesJournalSalesGridRebuildRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetSalesJournalSalesGridRebuildRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetSalesJournalSalesGridRebuildRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetSalesJournalSalesGridRebuildRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetReUseTicketRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetReUseTicket = CType(Me.Table,GetReUseTicketDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ticket_no() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReUseTicket.ticket_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ticket_no' in table 'GetReUseTicket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReUseTicket.ticket_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property patr_no() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReUseTicket.patr_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'patr_no' in table 'GetReUseTicket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReUseTicket.patr_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tank_no() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReUseTicket.tank_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tank_no' in table 'GetReUseTicket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReUseTicket.tank_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrFullType() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReUseTicket.chrFullTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrFullType' in table 'GetReUseTicket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReUseTicket.chrFullTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dblSalesTaxRate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetReUseTicket.dblSalesTaxRateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dblSalesTaxRate' in table 'GetReUseTicket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReUseTicket.dblSalesTaxRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustomerName() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReUseTicket.CustomerNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomerName' in table 'GetReUseTicket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReUseTicket.CustomerNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Taxable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGetReUseTicket.TaxableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Taxable' in table 'GetReUseTicket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReUseTicket.TaxableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isticket_noNull() As Boolean
            Return Me.IsNull(Me.tableGetReUseTicket.ticket_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setticket_noNull()
            Me(Me.tableGetReUseTicket.ticket_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispatr_noNull() As Boolean
            Return Me.IsNull(Me.tableGetReUseTicket.patr_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpatr_noNull()
            Me(Me.tableGetReUseTicket.patr_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istank_noNull() As Boolean
            Return Me.IsNull(Me.tableGetReUseTicket.tank_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settank_noNull()
            Me(Me.tableGetReUseTicket.tank_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssdateNull() As Boolean
            Return Me.IsNull(Me.tableGetReUseTicket.sdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsdateNull()
            Me(Me.tableGetReUseTicket.sdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsamountNull() As Boolean
            Return Me.IsNull(Me.tableGetReUseTicket.amountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetamountNull()
            Me(Me.tableGetReUseTicket.amountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsquantityNull() As Boolean
            Return Me.IsNull(Me.tableGetReUseTicket.quantityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetquantityNull()
            Me(Me.tableGetReUseTicket.quantityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isunit_priceNull() As Boolean
            Return Me.IsNull(Me.tableGetReUseTicket.unit_priceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setunit_priceNull()
            Me(Me.tableGetReUseTicket.unit_priceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsuomNull() As Boolean
            Return Me.IsNull(Me.tableGetReUseTicket.uomColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetuomNull()
            Me(Me.tableGetReUseTicket.uomColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescriptionNull() As Boolean
            Return Me.IsNull(Me.tableGetReUseTicket.descriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescriptionNull()
            Me(Me.tableGetReUseTicket.descriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstankfullNull() As Boolean
            Return Me.IsNull(Me.tableGetReUseTicket.tankfullColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettankfullNull()
            Me(Me.tableGetReUseTicket.tankfullColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isrec_typeNull() As Boolean
            Return Me.IsNull(Me.tableGetReUseTicket.rec_typeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrec_typeNull()
            Me(Me.tableGetReUseTicket.rec_typeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isloc_noNull() As Boolean
            Return Me.IsNull(Me.tableGetReUseTicket.loc_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setloc_noNull()
            Me(Me.tableGetReUseTicket.loc_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispay_typeNull() As Boolean
            Return Me.IsNull(Me.tableGetReUseTicket.pay_typeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpay_typeNull()
            Me(Me.tableGetReUseTicket.pay_typeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdisc_puNull() As Boolean
            Return Me.IsNull(Me.tableGetReUseTicket.disc_puColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdisc_puNull()
            Me(Me.tableGetReUseTicket.disc_puColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isterm_codeNull() As Boolean
            Return Me.IsNull(Me.tableGetReUseTicket.term_codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setterm_codeNull()
            Me(Me.tableGetReUseTicket.term_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issales_acctNull() As Boolean
            Return Me.IsNull(Me.tableGetReUseTicket.sales_acctColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsales_acctNull()
            Me(Me.tableGetReUseTicket.sales_acctColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isitem_noNull() As Boolean
            Return Me.IsNull(Me.tableGetReUseTicket.item_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setitem_noNull()
            Me(Me.tableGetReUseTicket.item_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscard_noNull() As Boolean
            Return Me.IsNull(Me.tableGetReUseTicket.card_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcard_noNull()
            Me(Me.tableGetReUseTicket.card_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdiscdesc1Null() As Boolean
            Return Me.IsNull(Me.tableGetReUseTicket.discdesc1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdiscdesc1Null()
            Me(Me.tableGetReUseTicket.discdesc1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdiscpu1Null() As Boolean
            Return Me.IsNull(Me.tableGetReUseTicket.discpu1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdiscpu1Null()
            Me(Me.tableGetReUseTicket.discpu1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdiscamt1Null() As Boolean
            Return Me.IsNull(Me.tableGetReUseTicket.discamt1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdiscamt1Null()
            Me(Me.tableGetReUseTicket.discamt1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdiscdesc2Null() As Boolean
            Return Me.IsNull(Me.tableGetReUseTicket.discdesc2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdiscdesc2Null()
            Me(Me.tableGetReUseTicket.discdesc2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdiscpu2Null() As Boolean
            Return Me.IsNull(Me.tableGetReUseTicket.discpu2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdiscpu2Null()
            Me(Me.tableGetReUseTicket.discpu2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdiscamt2Null() As Boolean
            Return Me.IsNull(Me.tableGetReUseTicket.discamt2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdiscamt2Null()
            Me(Me.tableGetReUseTicket.discamt2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdiscdesc3Null() As Boolean
            Return Me.IsNull(Me.tableGetReUseTicket.discdesc3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdiscdesc3Null()
            Me(Me.tableGetReUseTicket.discdesc3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdiscpu3Null() As Boolean
            Return Me.IsNull(Me.tableGetReUseTicket.discpu3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdiscpu3Null()
            Me(Me.tableGetReUseTicket.discpu3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdiscamt3Null() As Boolean
            Return Me.IsNull(Me.tableGetReUseTicket.discamt3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdiscamt3Null()
            Me(Me.tableGetReUseTicket.discamt3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdiscavailNull() As Boolean
            Return Me.IsNull(Me.tableGetReUseTicket.discavailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdiscavailNull()
            Me(Me.tableGetReUseTicket.discavailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_locNull() As Boolean
            Return Me.IsNull(Me.tableGetReUseTicket.s_locColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_locNull()
            Me(Me.tableGetReUseTicket.s_locColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_lotNull() As Boolean
            Return Me.IsNull(Me.tableGetReUseTicket.s_lotColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_lotNull()
            Me(Me.tableGetReUseTicket.s_lotColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdetlortaxNull() As Boolean
            Return Me.IsNull(Me.tableGetReUseTicket.detlortaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdetlortaxNull()
            Me(Me.tableGetReUseTicket.detlortaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslegendNull() As Boolean
            Return Me.IsNull(Me.tableGetReUseTicket.legendColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlegendNull()
            Me(Me.tableGetReUseTicket.legendColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istrm_descNull() As Boolean
            Return Me.IsNull(Me.tableGetReUseTicket.trm_descColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settrm_descNull()
            Me(Me.tableGetReUseTicket.trm_descColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsppdappliedNull() As Boolean
            Return Me.IsNull(Me.tableGetReUseTicket.ppdappliedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetppdappliedNull()
            Me(Me.tableGetReUseTicket.ppdappliedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvoidNull() As Boolean
            Return Me.IsNull(Me.tableGetReUseTicket.voidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvoidNull()
            Me(Me.tableGetReUseTicket.voidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstransmitdNull() As Boolean
            Return Me.IsNull(Me.tableGetReUseTicket.transmitdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettransmitdNull()
            Me(Me.tableGetReUseTicket.transmitdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispb_keyNull() As Boolean
            Return Me.IsNull(Me.tableGetReUseTicket.pb_keyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpb_keyNull()
            Me(Me.tableGetReUseTicket.pb_keyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issales_tax_idNull() As Boolean
            Return Me.IsNull(Me.tableGetReUseTicket.sales_tax_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsales_tax_idNull()
            Me(Me.tableGetReUseTicket.sales_tax_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfuel_tax_idNull() As Boolean
            Return Me.IsNull(Me.tableGetReUseTicket.fuel_tax_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfuel_tax_idNull()
            Me(Me.tableGetReUseTicket.fuel_tax_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrStatusCodeNull() As Boolean
            Return Me.IsNull(Me.tableGetReUseTicket.chrStatusCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrStatusCodeNull()
            Me(Me.tableGetReUseTicket.chrStatusCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrCommentNull() As Boolean
            Return Me.IsNull(Me.tableGetReUseTicket.chrCommentColumn)
        End Function
    End Class
    
    Partial Public Class GetReUseTicketRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetReUseTicketRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetReUseTicketRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetReUseTicketRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetRouteListRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetRouteListRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetRouteListRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetRouteListRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetRoutePrintRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property specinstructions() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetRoutePrint.specinstructionsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'specinstructions' in table 'GetRoutePrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetRoutePrint.specinstructionsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property hosttype() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetRoutePrint.hosttypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'hosttype' in table 'GetRoutePrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetRoutePrint.hosttypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property addressprint() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetRoutePrint.addressprintColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'addressprint' in table 'GetRoutePrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetRoutePrint.addressprintColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdmrtprNull() As Boolean
            Return Me.IsNull(Me.tableGetRoutePrint.dmrtprColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdmrtprNull()
            Me(Me.tableGetRoutePrint.dmrtprColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrmrteNull() As Boolean
            Return Me.IsNull(Me.tableGetRoutePrint.rmrteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrmrteNull()
            Me(Me.tableGetRoutePrint.rmrteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdmrtsqNull() As Boolean
            Return Me.IsNull(Me.tableGetRoutePrint.dmrtsqColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdmrtsqNull()
            Me(Me.tableGetRoutePrint.dmrtsqColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdmpatNull() As Boolean
            Return Me.IsNull(Me.tableGetRoutePrint.dmpatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdmpatNull()
            Me(Me.tableGetRoutePrint.dmpatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispatr_nameNull() As Boolean
            Return Me.IsNull(Me.tableGetRoutePrint.patr_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpatr_nameNull()
            Me(Me.tableGetRoutePrint.patr_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdmtankNull() As Boolean
            Return Me.IsNull(Me.tableGetRoutePrint.dmtankColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdmtankNull()
            Me(Me.tableGetRoutePrint.dmtankColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdmtszeNull() As Boolean
            Return Me.IsNull(Me.tableGetRoutePrint.dmtszeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdmtszeNull()
            Me(Me.tableGetRoutePrint.dmtszeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdmcommNull() As Boolean
            Return Me.IsNull(Me.tableGetRoutePrint.dmcommColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdmcommNull()
            Me(Me.tableGetRoutePrint.dmcommColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsddgalNull() As Boolean
            Return Me.IsNull(Me.tableGetRoutePrint.ddgalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetddgalNull()
            Me(Me.tableGetRoutePrint.ddgalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdmdateNull() As Boolean
            Return Me.IsNull(Me.tableGetRoutePrint.dmdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdmdateNull()
            Me(Me.tableGetRoutePrint.dmdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdmnddNull() As Boolean
            Return Me.IsNull(Me.tableGetRoutePrint.dmnddColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdmnddNull()
            Me(Me.tableGetRoutePrint.dmnddColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsddwillNull() As Boolean
            Return Me.IsNull(Me.tableGetRoutePrint.ddwillColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetddwillNull()
            Me(Me.tableGetRoutePrint.ddwillColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsddkfacNull() As Boolean
            Return Me.IsNull(Me.tableGetRoutePrint.ddkfacColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetddkfacNull()
            Me(Me.tableGetRoutePrint.ddkfacColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdmcounNull() As Boolean
            Return Me.IsNull(Me.tableGetRoutePrint.dmcounColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdmcounNull()
            Me(Me.tableGetRoutePrint.dmcounColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isaddr1Null() As Boolean
            Return Me.IsNull(Me.tableGetRoutePrint.addr1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setaddr1Null()
            Me(Me.tableGetRoutePrint.addr1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscityNull() As Boolean
            Return Me.IsNull(Me.tableGetRoutePrint.cityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcityNull()
            Me(Me.tableGetRoutePrint.cityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstateNull() As Boolean
            Return Me.IsNull(Me.tableGetRoutePrint.stateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstateNull()
            Me(Me.tableGetRoutePrint.stateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IszipNull() As Boolean
            Return Me.IsNull(Me.tableGetRoutePrint.zipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetzipNull()
            Me(Me.tableGetRoutePrint.zipColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsphoneNull() As Boolean
            Return Me.IsNull(Me.tableGetRoutePrint.phoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetphoneNull()
            Me(Me.tableGetRoutePrint.phoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscreditNull() As Boolean
            Return Me.IsNull(Me.tableGetRoutePrint.creditColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcreditNull()
            Me(Me.tableGetRoutePrint.creditColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsbilladdrNull() As Boolean
            Return Me.IsNull(Me.tableGetRoutePrint.billaddrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetbilladdrNull()
            Me(Me.tableGetRoutePrint.billaddrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdeladdrNull() As Boolean
            Return Me.IsNull(Me.tableGetRoutePrint.deladdrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdeladdrNull()
            Me(Me.tableGetRoutePrint.deladdrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsspecinstructionsNull() As Boolean
            Return Me.IsNull(Me.tableGetRoutePrint.specinstructionsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetspecinstructionsNull()
            Me(Me.tableGetRoutePrint.specinstructionsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IshosttypeNull() As Boolean
            Return Me.IsNull(Me.tableGetRoutePrint.hosttypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SethosttypeNull()
            Me(Me.tableGetRoutePrint.hosttypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsaddressprintNull() As Boolean
            Return Me.IsNull(Me.tableGetRoutePrint.addressprintColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetaddressprintNull()
            Me(Me.tableGetRoutePrint.addressprintColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    Partial Public Class GetRoutePrintRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetRoutePrintRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetRoutePrintRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetRoutePrintRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class GetAvailableDiscountsViewDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "GetAvailableDiscountsView"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _ITEM__Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnITEM__
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ITEM_DESCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnITEM_DESC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DISCOUNT_DESCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISCOUNT_DESC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QUANTITYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQUANTITY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AMOUNTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAMOUNT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As GetAvailableDiscountsViewRow
            Get
                Return CType(Me.Rows(index),GetAvailableDiscountsViewRow)
            End Get
        End Property
        
        Public Event GetAvailableDiscountsViewRowChanging As GetAvailableDiscountsViewRowChangeEventHandler
    End Class
    
    Partial Public Class GetAvailableDiscountsViewRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetAvailableDiscountsViewRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetAvailableDiscountsViewRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetAvailableDiscountsViewRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetBillOfLadingRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property beg_inv() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetBillOfLading.beg_invColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'beg_inv' in table 'GetBillOfLading' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetBillOfLading.beg_invColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property loaded() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetBillOfLading.loadedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'loaded' in table 'GetBillOfLading' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetBillOfLading.loadedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sub_total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetBillOfLading.sub_totalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sub_total' in table 'GetBillOfLading' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetBillOfLading.sub_totalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property returned() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetBillOfLading.returnedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'returned' in table 'GetBillOfLading' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetBillOfLading.returnedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property end_inv() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetBillOfLading.end_invColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'end_inv' in table 'GetBillOfLading' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetBillOfLading.end_invColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property group() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGetBillOfLading.groupColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'group' in table 'GetBillOfLading' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetBillOfLading.groupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property addr1() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetBillOfLading.addr1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'addr1' in table 'GetBillOfLading' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetBillOfLading.addr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property addr2() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetBillOfLading.addr2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'addr2' in table 'GetBillOfLading' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetBillOfLading.addr2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property city() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetBillOfLading.cityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'city' in table 'GetBillOfLading' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetBillOfLading.cityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property state() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetBillOfLading.stateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'state' in table 'GetBillOfLading' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetBillOfLading.stateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property zIp() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetBillOfLading.zIpColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'zIp' in table 'GetBillOfLading' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetBillOfLading.zIpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isepa_groupNull() As Boolean
            Return Me.IsNull(Me.tableGetBillOfLading.epa_groupColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setepa_groupNull()
            Me(Me.tableGetBillOfLading.epa_groupColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismsg1Null() As Boolean
            Return Me.IsNull(Me.tableGetBillOfLading.msg1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmsg1Null()
            Me(Me.tableGetBillOfLading.msg1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismsg2Null() As Boolean
            Return Me.IsNull(Me.tableGetBillOfLading.msg2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmsg2Null()
            Me(Me.tableGetBillOfLading.msg2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istotal_invNull() As Boolean
            Return Me.IsNull(Me.tableGetBillOfLading.total_invColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settotal_invNull()
            Me(Me.tableGetBillOfLading.total_invColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCoopNameNull() As Boolean
            Return Me.IsNull(Me.tableGetBillOfLading.CoopNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCoopNameNull()
            Me(Me.tableGetBillOfLading.CoopNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCoopAddr1Null() As Boolean
            Return Me.IsNull(Me.tableGetBillOfLading.CoopAddr1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCoopAddr1Null()
            Me(Me.tableGetBillOfLading.CoopAddr1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCoopAddr2Null() As Boolean
            Return Me.IsNull(Me.tableGetBillOfLading.CoopAddr2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCoopAddr2Null()
            Me(Me.tableGetBillOfLading.CoopAddr2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isinsp_dateNull() As Boolean
            Return Me.IsNull(Me.tableGetBillOfLading.insp_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setinsp_dateNull()
            Me(Me.tableGetBillOfLading.insp_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isinsp_timeNull() As Boolean
            Return Me.IsNull(Me.tableGetBillOfLading.insp_timeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setinsp_timeNull()
            Me(Me.tableGetBillOfLading.insp_timeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isticket_noNull() As Boolean
            Return Me.IsNull(Me.tableGetBillOfLading.ticket_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setticket_noNull()
            Me(Me.tableGetBillOfLading.ticket_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isshipping_originNull() As Boolean
            Return Me.IsNull(Me.tableGetBillOfLading.shipping_originColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setshipping_originNull()
            Me(Me.tableGetBillOfLading.shipping_originColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isemergency_phoneNull() As Boolean
            Return Me.IsNull(Me.tableGetBillOfLading.emergency_phoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setemergency_phoneNull()
            Me(Me.tableGetBillOfLading.emergency_phoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdriverNull() As Boolean
            Return Me.IsNull(Me.tableGetBillOfLading.driverColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdriverNull()
            Me(Me.tableGetBillOfLading.driverColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isct_pers_phoneNull() As Boolean
            Return Me.IsNull(Me.tableGetBillOfLading.ct_pers_phoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setct_pers_phoneNull()
            Me(Me.tableGetBillOfLading.ct_pers_phoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsindescNull() As Boolean
            Return Me.IsNull(Me.tableGetBillOfLading.indescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetindescNull()
            Me(Me.tableGetBillOfLading.indescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbeg_invNull() As Boolean
            Return Me.IsNull(Me.tableGetBillOfLading.beg_invColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbeg_invNull()
            Me(Me.tableGetBillOfLading.beg_invColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsloadedNull() As Boolean
            Return Me.IsNull(Me.tableGetBillOfLading.loadedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetloadedNull()
            Me(Me.tableGetBillOfLading.loadedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issub_totalNull() As Boolean
            Return Me.IsNull(Me.tableGetBillOfLading.sub_totalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsub_totalNull()
            Me(Me.tableGetBillOfLading.sub_totalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsreturnedNull() As Boolean
            Return Me.IsNull(Me.tableGetBillOfLading.returnedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetreturnedNull()
            Me(Me.tableGetBillOfLading.returnedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isend_invNull() As Boolean
            Return Me.IsNull(Me.tableGetBillOfLading.end_invColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setend_invNull()
            Me(Me.tableGetBillOfLading.end_invColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsgroupNull() As Boolean
            Return Me.IsNull(Me.tableGetBillOfLading.groupColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetgroupNull()
            Me(Me.tableGetBillOfLading.groupColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isaddr1Null() As Boolean
            Return Me.IsNull(Me.tableGetBillOfLading.addr1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setaddr1Null()
            Me(Me.tableGetBillOfLading.addr1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isaddr2Null() As Boolean
            Return Me.IsNull(Me.tableGetBillOfLading.addr2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setaddr2Null()
            Me(Me.tableGetBillOfLading.addr2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscityNull() As Boolean
            Return Me.IsNull(Me.tableGetBillOfLading.cityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcityNull()
            Me(Me.tableGetBillOfLading.cityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstateNull() As Boolean
            Return Me.IsNull(Me.tableGetBillOfLading.stateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstateNull()
            Me(Me.tableGetBillOfLading.stateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IszIpNull() As Boolean
            Return Me.IsNull(Me.tableGetBillOfLading.zIpColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetzIpNull()
            Me(Me.tableGetBillOfLading.zIpColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    Partial Public Class GetBillOfLadingRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetBillOfLadingRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetBillOfLadingRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetBillOfLadingRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetBookingsLocationsRow
        Inherits Global.System.Data.DataRow
        
        Private tableGetBookingsLocations As GetBookingsLocationsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetBookingsLocations = CType(Me.Table,GetBookingsLocationsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bpname() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetBookingsLocations.bpnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bpname' in table 'GetBookingsLocations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetBookingsLocations.bpnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bp_no() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetBookingsLocations.bp_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bp_no' in table 'GetBookingsLocations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetBookingsLocations.bp_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsbpnameNull() As Boolean
            Return Me.IsNull(Me.tableGetBookingsLocations.bpnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetbpnameNull()
            Me(Me.tableGetBookingsLocations.bpnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbp_noNull() As Boolean
            Return Me.IsNull(Me.tableGetBookingsLocations.bp_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbp_noNull()
            Me(Me.tableGetBookingsLocations.bp_noColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    Partial Public Class GetBookingsLocationsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetBookingsLocationsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetBookingsLocationsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetBookingsLocationsRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetCustomerARSummaryRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetCustomerARSummary = CType(Me.Table,GetCustomerARSummaryDataTable)
        End Sub
    End Class
    
    Partial Public Class GetCustomerARSummaryRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetCustomerARSummaryRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetCustomerARSummaryRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetCustomerARSummaryRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetCustomerBookingsViewRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetCustomerBookingsViewRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetCustomerBookingsViewRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetCustomerBookingsViewRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetCustomerInquireARRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetCustomerInquireARRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetCustomerInquireARRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetCustomerInquireARRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetCustomerInquireMainRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetCustomerInquireMainRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetCustomerInquireMainRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetCustomerInquireMainRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetCustomerInvoiceRouteViewRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetCustomerInvoiceRouteViewRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetCustomerInvoiceRouteViewRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetCustomerInvoiceRouteViewRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetCustomerNotesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetCustomerNotesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetCustomerNotesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetCustomerNotesRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetCustomerRouteViewRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetCustomerRouteViewRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetCustomerRouteViewRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetCustomerRouteViewRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetCustomerSalesViewRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetCustomerSalesViewRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetCustomerSalesViewRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetCustomerSalesViewRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetCustomerSpecialPricingViewRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetCustomerSpecialPricingViewRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetCustomerSpecialPricingViewRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetCustomerSpecialPricingViewRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetCustomerSplitsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetCustomerSplitsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetCustomerSplitsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetCustomerSplitsRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetCustomerSplitsByLotRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetCustomerSplitsByLotRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetCustomerSplitsByLotRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetCustomerSplitsByLotRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetCustomerSplitsViewRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetCustomerSplitsViewRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetCustomerSplitsViewRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetCustomerSplitsViewRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class GetCustomerTankListDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As GetCustomerTankListDataTable = CType(MyBase.Clone,GetCustomerTankListDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New GetCustomerTankListDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columndmtank = MyBase.Columns("dmtank")
            Me.columndmtsze = MyBase.Columns("dmtsze")
            Me.columndmpat = MyBase.Columns("dmpat")
            Me.columndmdesc = MyBase.Columns("dmdesc")
            Me.columndmcomm = MyBase.Columns("dmcomm")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columndmtank = New Global.System.Data.DataColumn("dmtank", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndmtank)
            Me.columndmtsze = New Global.System.Data.DataColumn("dmtsze", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndmtsze)
            Me.columndmpat = New Global.System.Data.DataColumn("dmpat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndmpat)
            Me.columndmdesc = New Global.System.Data.DataColumn("dmdesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndmdesc)
            Me.columndmcomm = New Global.System.Data.DataColumn("dmcomm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndmcomm)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewGetCustomerTankListRow() As GetCustomerTankListRow
            Return CType(Me.NewRow,GetCustomerTankListRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GetCustomerTankListRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GetCustomerTankListRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.GetCustomerTankListRowChangedEvent) Is Nothing) Then
                RaiseEvent GetCustomerTankListRowChanged(Me, New GetCustomerTankListRowChangeEvent(CType(e.Row,GetCustomerTankListRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.GetCustomerTankListRowChangingEvent) Is Nothing) Then
                RaiseEvent GetCustomerTankListRowChanging(Me, New GetCustomerTankListRowChangeEvent(CType(e.Row,GetCustomerTankListRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.GetCustomerTankListRowDeletedEvent) Is Nothing) Then
                RaiseEvent GetCustomerTankListRowDeleted(Me, New GetCustomerTankListRowChangeEvent(CType(e.Row,GetCustomerTankListRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.GetCustomerTankListRowDeletingEvent) Is Nothing) Then
                RaiseEvent GetCustomerTankListRowDeleting(Me, New GetCustomerTankListRowChangeEvent(CType(e.Row,GetCustomerTankListRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveGetCustomerTankListRow(ByVal row As GetCustomerTankListRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ET2000TSDataSet = New ET2000TSDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "GetCustomerTankListDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    Partial Public Class GetCustomerTankListRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetCustomerTankListRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetCustomerTankListRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetCustomerTankListRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class GetDelDocPrintDetailDataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "GetDelDocPrintDetail"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CoopNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoopName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CoopAddr1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoopAddr1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CoopAddr2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoopAddr2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TicketNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTicketNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BillingDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillingDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BillingTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillingTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DriverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDriver
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CustomerIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustomerID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CustomerNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustomerName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CustomerAddr1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustomerAddr1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CustomerCityStZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustomerCityStZip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InvoiceSubTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvoiceSubTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SalesTaxOnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalesTaxOn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SalesTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalesTax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InvoiceTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvoiceTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ItemIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DetailLineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDetailLine
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TicketMessageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTicketMessage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TicketCommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTicketComment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property intKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnintKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CustomerAddr2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustomerAddr2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As GetDelDocPrintDetailRow
            Get
                Return CType(Me.Rows(index),GetDelDocPrintDetailRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddGetDelDocPrintDetailRow(ByVal row As GetDelDocPrintDetailRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddGetDelDocPrintDetailRow(ByVal CoopName As String, ByVal CoopAddr1 As String, ByVal CoopAddr2 As String, ByVal TicketNo As String, ByVal BillingDate As Date, ByVal BillingTime As String, ByVal Driver As String, ByVal CustomerID As String, ByVal CustomerName As String, ByVal CustomerAddr1 As String, ByVal CustomerCityStZip As String, ByVal InvoiceSubTotal As Decimal, ByVal SalesTaxOn As Decimal, ByVal SalesTax As Decimal, ByVal InvoiceTotal As Decimal, ByVal ItemID As String, ByVal DetailLine As String, ByVal TicketMessage As String, ByVal TicketComment As String, ByVal intKey As Integer, ByVal CustomerAddr2 As String) As GetDelDocPrintDetailRow
            Dim rowGetDelDocPrintDetailRow As GetDelDocPrintDetailRow = CType(Me.NewRow,GetDelDocPrintDetailRow)
            Dim columnValuesArray() As Object = New Object() {CoopName, CoopAddr1, CoopAddr2, TicketNo, BillingDate, BillingTime, Driver, CustomerID, CustomerName, CustomerAddr1, CustomerCityStZip, InvoiceSubTotal, SalesTaxOn, SalesTax, InvoiceTotal, ItemID, DetailLine, TicketMessage, TicketComment, intKey, CustomerAddr2}
            rowGetDelDocPrintDetailRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGetDelDocPrintDetailRow)
            Return rowGetDelDocPrintDetailRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As GetDelDocPrintDetailDataTable = CType(MyBase.Clone,GetDelDocPrintDetailDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New GetDelDocPrintDetailDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCoopName = MyBase.Columns("CoopName")
            Me.columnCoopAddr1 = MyBase.Columns("CoopAddr1")
            Me.columnCoopAddr2 = MyBase.Columns("CoopAddr2")
            Me.columnTicketNo = MyBase.Columns("TicketNo")
            Me.columnBillingDate = MyBase.Columns("BillingDate")
            Me.columnBillingTime = MyBase.Columns("BillingTime")
            Me.columnDriver = MyBase.Columns("Driver")
            Me.columnCustomerID = MyBase.Columns("CustomerID")
            Me.columnCustomerName = MyBase.Columns("CustomerName")
            Me.columnCustomerAddr1 = MyBase.Columns("CustomerAddr1")
            Me.columnCustomerCityStZip = MyBase.Columns("CustomerCityStZip")
            Me.columnInvoiceSubTotal = MyBase.Columns("InvoiceSubTotal")
            Me.columnSalesTaxOn = MyBase.Columns("SalesTaxOn")
            Me.columnSalesTax = MyBase.Columns("SalesTax")
            Me.columnInvoiceTotal = MyBase.Columns("InvoiceTotal")
            Me.columnItemID = MyBase.Columns("ItemID")
            Me.columnDetailLine = MyBase.Columns("DetailLine")
            Me.columnTicketMessage = MyBase.Columns("TicketMessage")
            Me.columnTicketComment = MyBase.Columns("TicketComment")
            Me.columnintKey = MyBase.Columns("intKey")
            Me.columnCustomerAddr2 = MyBase.Columns("CustomerAddr2")
        End Sub
    End Class
    
    Partial Public Class GetDelDocPrintDetailRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustomerCityStZip() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetDelDocPrintDetail.CustomerCityStZipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomerCityStZip' in table 'GetDelDocPrintDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetDelDocPrintDetail.CustomerCityStZipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InvoiceSubTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetDelDocPrintDetail.InvoiceSubTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InvoiceSubTotal' in table 'GetDelDocPrintDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetDelDocPrintDetail.InvoiceSubTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SalesTaxOn() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetDelDocPrintDetail.SalesTaxOnColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SalesTaxOn' in table 'GetDelDocPrintDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetDelDocPrintDetail.SalesTaxOnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SalesTax() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetDelDocPrintDetail.SalesTaxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SalesTax' in table 'GetDelDocPrintDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetDelDocPrintDetail.SalesTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InvoiceTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetDelDocPrintDetail.InvoiceTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InvoiceTotal' in table 'GetDelDocPrintDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetDelDocPrintDetail.InvoiceTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ItemID() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetDelDocPrintDetail.ItemIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemID' in table 'GetDelDocPrintDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetDelDocPrintDetail.ItemIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DetailLine() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetDelDocPrintDetail.DetailLineColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DetailLine' in table 'GetDelDocPrintDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetDelDocPrintDetail.DetailLineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TicketMessage() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetDelDocPrintDetail.TicketMessageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TicketMessage' in table 'GetDelDocPrintDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetDelDocPrintDetail.TicketMessageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TicketComment() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetDelDocPrintDetail.TicketCommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TicketComment' in table 'GetDelDocPrintDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetDelDocPrintDetail.TicketCommentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property intKey() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGetDelDocPrintDetail.intKeyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'intKey' in table 'GetDelDocPrintDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetDelDocPrintDetail.intKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustomerAddr2() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetDelDocPrintDetail.CustomerAddr2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomerAddr2' in table 'GetDelDocPrintDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetDelDocPrintDetail.CustomerAddr2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCoopNameNull() As Boolean
            Return Me.IsNull(Me.tableGetDelDocPrintDetail.CoopNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCoopNameNull()
            Me(Me.tableGetDelDocPrintDetail.CoopNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCoopAddr1Null() As Boolean
            Return Me.IsNull(Me.tableGetDelDocPrintDetail.CoopAddr1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCoopAddr1Null()
            Me(Me.tableGetDelDocPrintDetail.CoopAddr1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCoopAddr2Null() As Boolean
            Return Me.IsNull(Me.tableGetDelDocPrintDetail.CoopAddr2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCoopAddr2Null()
            Me(Me.tableGetDelDocPrintDetail.CoopAddr2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTicketNoNull() As Boolean
            Return Me.IsNull(Me.tableGetDelDocPrintDetail.TicketNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTicketNoNull()
            Me(Me.tableGetDelDocPrintDetail.TicketNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBillingDateNull() As Boolean
            Return Me.IsNull(Me.tableGetDelDocPrintDetail.BillingDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBillingDateNull()
            Me(Me.tableGetDelDocPrintDetail.BillingDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBillingTimeNull() As Boolean
            Return Me.IsNull(Me.tableGetDelDocPrintDetail.BillingTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBillingTimeNull()
            Me(Me.tableGetDelDocPrintDetail.BillingTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDriverNull() As Boolean
            Return Me.IsNull(Me.tableGetDelDocPrintDetail.DriverColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDriverNull()
            Me(Me.tableGetDelDocPrintDetail.DriverColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustomerIDNull() As Boolean
            Return Me.IsNull(Me.tableGetDelDocPrintDetail.CustomerIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustomerIDNull()
            Me(Me.tableGetDelDocPrintDetail.CustomerIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustomerNameNull() As Boolean
            Return Me.IsNull(Me.tableGetDelDocPrintDetail.CustomerNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustomerNameNull()
            Me(Me.tableGetDelDocPrintDetail.CustomerNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustomerAddr1Null() As Boolean
            Return Me.IsNull(Me.tableGetDelDocPrintDetail.CustomerAddr1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustomerAddr1Null()
            Me(Me.tableGetDelDocPrintDetail.CustomerAddr1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustomerCityStZipNull() As Boolean
            Return Me.IsNull(Me.tableGetDelDocPrintDetail.CustomerCityStZipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustomerCityStZipNull()
            Me(Me.tableGetDelDocPrintDetail.CustomerCityStZipColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInvoiceSubTotalNull() As Boolean
            Return Me.IsNull(Me.tableGetDelDocPrintDetail.InvoiceSubTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInvoiceSubTotalNull()
            Me(Me.tableGetDelDocPrintDetail.InvoiceSubTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSalesTaxOnNull() As Boolean
            Return Me.IsNull(Me.tableGetDelDocPrintDetail.SalesTaxOnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSalesTaxOnNull()
            Me(Me.tableGetDelDocPrintDetail.SalesTaxOnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSalesTaxNull() As Boolean
            Return Me.IsNull(Me.tableGetDelDocPrintDetail.SalesTaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSalesTaxNull()
            Me(Me.tableGetDelDocPrintDetail.SalesTaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInvoiceTotalNull() As Boolean
            Return Me.IsNull(Me.tableGetDelDocPrintDetail.InvoiceTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInvoiceTotalNull()
            Me(Me.tableGetDelDocPrintDetail.InvoiceTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItemIDNull() As Boolean
            Return Me.IsNull(Me.tableGetDelDocPrintDetail.ItemIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItemIDNull()
            Me(Me.tableGetDelDocPrintDetail.ItemIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDetailLineNull() As Boolean
            Return Me.IsNull(Me.tableGetDelDocPrintDetail.DetailLineColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDetailLineNull()
            Me(Me.tableGetDelDocPrintDetail.DetailLineColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTicketMessageNull() As Boolean
            Return Me.IsNull(Me.tableGetDelDocPrintDetail.TicketMessageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTicketMessageNull()
            Me(Me.tableGetDelDocPrintDetail.TicketMessageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTicketCommentNull() As Boolean
            Return Me.IsNull(Me.tableGetDelDocPrintDetail.TicketCommentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTicketCommentNull()
            Me(Me.tableGetDelDocPrintDetail.TicketCommentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsintKeyNull() As Boolean
            Return Me.IsNull(Me.tableGetDelDocPrintDetail.intKeyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetintKeyNull()
            Me(Me.tableGetDelDocPrintDetail.intKeyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustomerAddr2Null() As Boolean
            Return Me.IsNull(Me.tableGetDelDocPrintDetail.CustomerAddr2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustomerAddr2Null()
            Me(Me.tableGetDelDocPrintDetail.CustomerAddr2Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    Partial Public Class GetDelDocPrintDetailRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetDelDocPrintDetailRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetDelDocPrintDetailRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetDelDocPrintDetailRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetDriverRouteListRow
        Inherits Global.System.Data.DataRow
        
        Private tableGetDriverRouteList As GetDriverRouteListDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetDriverRouteList = CType(Me.Table,GetDriverRouteListDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property route() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetDriverRouteList.routeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'route' in table 'GetDriverRouteList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetDriverRouteList.routeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dmdriv() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetDriverRouteList.dmdrivColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dmdriv' in table 'GetDriverRouteList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetDriverRouteList.dmdrivColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dmrtpr() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetDriverRouteList.dmrtprColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dmrtpr' in table 'GetDriverRouteList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetDriverRouteList.dmrtprColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rmrte() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetDriverRouteList.rmrteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rmrte' in table 'GetDriverRouteList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetDriverRouteList.rmrteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dmrtsq() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetDriverRouteList.dmrtsqColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dmrtsq' in table 'GetDriverRouteList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetDriverRouteList.dmrtsqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dmpat() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetDriverRouteList.dmpatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dmpat' in table 'GetDriverRouteList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetDriverRouteList.dmpatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dmtank() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetDriverRouteList.dmtankColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dmtank' in table 'GetDriverRouteList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetDriverRouteList.dmtankColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dmtsze() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetDriverRouteList.dmtszeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dmtsze' in table 'GetDriverRouteList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetDriverRouteList.dmtszeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dmcomm() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetDriverRouteList.dmcommColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dmcomm' in table 'GetDriverRouteList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetDriverRouteList.dmcommColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dmndd() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetDriverRouteList.dmnddColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dmndd' in table 'GetDriverRouteList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetDriverRouteList.dmnddColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lname() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetDriverRouteList.lnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lname' in table 'GetDriverRouteList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetDriverRouteList.lnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fname() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetDriverRouteList.fnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fname' in table 'GetDriverRouteList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetDriverRouteList.fnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrouteNull() As Boolean
            Return Me.IsNull(Me.tableGetDriverRouteList.routeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrouteNull()
            Me(Me.tableGetDriverRouteList.routeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdmdrivNull() As Boolean
            Return Me.IsNull(Me.tableGetDriverRouteList.dmdrivColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdmdrivNull()
            Me(Me.tableGetDriverRouteList.dmdrivColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdmrtprNull() As Boolean
            Return Me.IsNull(Me.tableGetDriverRouteList.dmrtprColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdmrtprNull()
            Me(Me.tableGetDriverRouteList.dmrtprColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrmrteNull() As Boolean
            Return Me.IsNull(Me.tableGetDriverRouteList.rmrteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrmrteNull()
            Me(Me.tableGetDriverRouteList.rmrteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdmrtsqNull() As Boolean
            Return Me.IsNull(Me.tableGetDriverRouteList.dmrtsqColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdmrtsqNull()
            Me(Me.tableGetDriverRouteList.dmrtsqColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdmpatNull() As Boolean
            Return Me.IsNull(Me.tableGetDriverRouteList.dmpatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdmpatNull()
            Me(Me.tableGetDriverRouteList.dmpatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdmtankNull() As Boolean
            Return Me.IsNull(Me.tableGetDriverRouteList.dmtankColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdmtankNull()
            Me(Me.tableGetDriverRouteList.dmtankColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdmtszeNull() As Boolean
            Return Me.IsNull(Me.tableGetDriverRouteList.dmtszeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdmtszeNull()
            Me(Me.tableGetDriverRouteList.dmtszeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdmcommNull() As Boolean
            Return Me.IsNull(Me.tableGetDriverRouteList.dmcommColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdmcommNull()
            Me(Me.tableGetDriverRouteList.dmcommColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdmnddNull() As Boolean
            Return Me.IsNull(Me.tableGetDriverRouteList.dmnddColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdmnddNull()
            Me(Me.tableGetDriverRouteList.dmnddColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslnameNull() As Boolean
            Return Me.IsNull(Me.tableGetDriverRouteList.lnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlnameNull()
            Me(Me.tableGetDriverRouteList.lnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfnameNull() As Boolean
            Return Me.IsNull(Me.tableGetDriverRouteList.fnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfnameNull()
            Me(Me.tableGetDriverRouteList.fnameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    Partial Public Class GetDriverRouteListRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetDriverRouteListRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetDriverRouteListRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetDriverRouteListRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetFavoriteItemsRow
        Inherits Global.System.Data.DataRow
        
        Private tableGetFavoriteItems As GetFavoriteItemsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetFavoriteItems = CType(Me.Table,GetFavoriteItemsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property intID() As Integer
            Get
                Return CType(Me(Me.tableGetFavoriteItems.intIDColumn),Integer)
            End Get
            Set
                Me(Me.tableGetFavoriteItems.intIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrID() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetFavoriteItems.chrIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrID' in table 'GetFavoriteItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetFavoriteItems.chrIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrParamDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetFavoriteItems.chrParamDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrParamDesc' in table 'GetFavoriteItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetFavoriteItems.chrParamDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrParamValue() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetFavoriteItems.chrParamValueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrParamValue' in table 'GetFavoriteItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetFavoriteItems.chrParamValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrParamType() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetFavoriteItems.chrParamTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrParamType' in table 'GetFavoriteItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetFavoriteItems.chrParamTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property intDisplaySize() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGetFavoriteItems.intDisplaySizeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'intDisplaySize' in table 'GetFavoriteItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetFavoriteItems.intDisplaySizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property intSortOrder() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGetFavoriteItems.intSortOrderColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'intSortOrder' in table 'GetFavoriteItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetFavoriteItems.intSortOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property intPageNumber() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGetFavoriteItems.intPageNumberColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'intPageNumber' in table 'GetFavoriteItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetFavoriteItems.intPageNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrValidationCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetFavoriteItems.chrValidationCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrValidationCode' in table 'GetFavoriteItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetFavoriteItems.chrValidationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrShowValidation() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetFavoriteItems.chrShowValidationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrShowValidation' in table 'GetFavoriteItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetFavoriteItems.chrShowValidationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrIDNull() As Boolean
            Return Me.IsNull(Me.tableGetFavoriteItems.chrIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrIDNull()
            Me(Me.tableGetFavoriteItems.chrIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrParamDescNull() As Boolean
            Return Me.IsNull(Me.tableGetFavoriteItems.chrParamDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrParamDescNull()
            Me(Me.tableGetFavoriteItems.chrParamDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrParamValueNull() As Boolean
            Return Me.IsNull(Me.tableGetFavoriteItems.chrParamValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrParamValueNull()
            Me(Me.tableGetFavoriteItems.chrParamValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrParamTypeNull() As Boolean
            Return Me.IsNull(Me.tableGetFavoriteItems.chrParamTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrParamTypeNull()
            Me(Me.tableGetFavoriteItems.chrParamTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsintDisplaySizeNull() As Boolean
            Return Me.IsNull(Me.tableGetFavoriteItems.intDisplaySizeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetintDisplaySizeNull()
            Me(Me.tableGetFavoriteItems.intDisplaySizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsintSortOrderNull() As Boolean
            Return Me.IsNull(Me.tableGetFavoriteItems.intSortOrderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetintSortOrderNull()
            Me(Me.tableGetFavoriteItems.intSortOrderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsintPageNumberNull() As Boolean
            Return Me.IsNull(Me.tableGetFavoriteItems.intPageNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetintPageNumberNull()
            Me(Me.tableGetFavoriteItems.intPageNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrValidationCodeNull() As Boolean
            Return Me.IsNull(Me.tableGetFavoriteItems.chrValidationCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrValidationCodeNull()
            Me(Me.tableGetFavoriteItems.chrValidationCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrShowValidationNull() As Boolean
            Return Me.IsNull(Me.tableGetFavoriteItems.chrShowValidationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrShowValidationNull()
            Me(Me.tableGetFavoriteItems.chrShowValidationColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    Partial Public Class GetFavoriteItemsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetFavoriteItemsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetFavoriteItemsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetFavoriteItemsRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetFavoriteItemsEditRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetFavoriteItemsEdit = CType(Me.Table,GetFavoriteItemsEditDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property intSortOrder() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGetFavoriteItemsEdit.intSortOrderColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'intSortOrder' in table 'GetFavoriteItemsEdit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetFavoriteItemsEdit.intSortOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrItemID() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetFavoriteItemsEdit.chrItemIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrItemID' in table 'GetFavoriteItemsEdit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetFavoriteItemsEdit.chrItemIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrItemDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetFavoriteItemsEdit.chrItemDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrItemDesc' in table 'GetFavoriteItemsEdit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetFavoriteItemsEdit.chrItemDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsintSortOrderNull() As Boolean
            Return Me.IsNull(Me.tableGetFavoriteItemsEdit.intSortOrderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetintSortOrderNull()
            Me(Me.tableGetFavoriteItemsEdit.intSortOrderColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    Partial Public Class GetFavoriteItemsEditRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetFavoriteItemsEditRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetFavoriteItemsEditRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetFavoriteItemsEditRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetFavoriteItemsListRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetFavoriteItemsListRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetFavoriteItemsListRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetFavoriteItemsListRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetFuelTaxesViewRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetFuelTaxesViewRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetFuelTaxesViewRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetFuelTaxesViewRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetFuelTaxExemptionsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetFuelTaxExemptionsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetFuelTaxExemptionsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetFuelTaxExemptionsRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetFuelTaxExemptViewRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetFuelTaxExemptViewRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetFuelTaxExemptViewRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetFuelTaxExemptViewRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetFuelTaxItemsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetFuelTaxItemsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetFuelTaxItemsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetFuelTaxItemsRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetHosePipingInspectionDataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property piping8exp() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetHosePipingInspectionData.piping8expColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'piping8exp' in table 'GetHosePipingInspectionData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetHosePipingInspectionData.piping8expColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property evalveo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGetHosePipingInspectionData.evalveoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'evalveo' in table 'GetHosePipingInspectionData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetHosePipingInspectionData.evalveoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property evalved() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGetHosePipingInspectionData.evalvedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'evalved' in table 'GetHosePipingInspectionData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetHosePipingInspectionData.evalvedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property evalveexpl() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetHosePipingInspectionData.evalveexplColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'evalveexpl' in table 'GetHosePipingInspectionData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetHosePipingInspectionData.evalveexplColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tank1o() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGetHosePipingInspectionData.tank1oColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tank1o' in table 'GetHosePipingInspectionData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetHosePipingInspectionData.tank1oColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tank1d() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGetHosePipingInspectionData.tank1dColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tank1d' in table 'GetHosePipingInspectionData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetHosePipingInspectionData.tank1dColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tank1expl() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetHosePipingInspectionData.tank1explColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tank1expl' in table 'GetHosePipingInspectionData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetHosePipingInspectionData.tank1explColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tank2o() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGetHosePipingInspectionData.tank2oColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tank2o' in table 'GetHosePipingInspectionData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetHosePipingInspectionData.tank2oColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tank2d() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGetHosePipingInspectionData.tank2dColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tank2d' in table 'GetHosePipingInspectionData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetHosePipingInspectionData.tank2dColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tank2expl() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetHosePipingInspectionData.tank2explColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tank2expl' in table 'GetHosePipingInspectionData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetHosePipingInspectionData.tank2explColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tank3o() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGetHosePipingInspectionData.tank3oColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tank3o' in table 'GetHosePipingInspectionData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetHosePipingInspectionData.tank3oColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tank3d() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGetHosePipingInspectionData.tank3dColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tank3d' in table 'GetHosePipingInspectionData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetHosePipingInspectionData.tank3dColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tank3expl() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetHosePipingInspectionData.tank3explColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tank3expl' in table 'GetHosePipingInspectionData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetHosePipingInspectionData.tank3explColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tank4o() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGetHosePipingInspectionData.tank4oColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tank4o' in table 'GetHosePipingInspectionData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetHosePipingInspectionData.tank4oColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tank4d() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGetHosePipingInspectionData.tank4dColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tank4d' in table 'GetHosePipingInspectionData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetHosePipingInspectionData.tank4dColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tank4expl() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetHosePipingInspectionData.tank4explColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tank4expl' in table 'GetHosePipingInspectionData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetHosePipingInspectionData.tank4explColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property hoseidnum() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetHosePipingInspectionData.hoseidnumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'hoseidnum' in table 'GetHosePipingInspectionData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetHosePipingInspectionData.hoseidnumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property hosedate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableGetHosePipingInspectionData.hosedateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'hosedate' in table 'GetHosePipingInspectionData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetHosePipingInspectionData.hosedateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tankok() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGetHosePipingInspectionData.tankokColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tankok' in table 'GetHosePipingInspectionData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetHosePipingInspectionData.tankokColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscurrentdateNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.currentdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcurrentdateNull()
            Me(Me.tableGetHosePipingInspectionData.currentdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstrcktnknumNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.trcktnknumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettrcktnknumNull()
            Me(Me.tableGetHosePipingInspectionData.trcktnknumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdelhose1oNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.delhose1oColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdelhose1oNull()
            Me(Me.tableGetHosePipingInspectionData.delhose1oColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdelhose1dNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.delhose1dColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdelhose1dNull()
            Me(Me.tableGetHosePipingInspectionData.delhose1dColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdelhose1exNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.delhose1exColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdelhose1exNull()
            Me(Me.tableGetHosePipingInspectionData.delhose1exColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdelhose2oNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.delhose2oColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdelhose2oNull()
            Me(Me.tableGetHosePipingInspectionData.delhose2oColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdelhose2dNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.delhose2dColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdelhose2dNull()
            Me(Me.tableGetHosePipingInspectionData.delhose2dColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdelhose2exNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.delhose2exColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdelhose2exNull()
            Me(Me.tableGetHosePipingInspectionData.delhose2exColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdelhose3oNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.delhose3oColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdelhose3oNull()
            Me(Me.tableGetHosePipingInspectionData.delhose3oColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdelhose3dNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.delhose3dColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdelhose3dNull()
            Me(Me.tableGetHosePipingInspectionData.delhose3dColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdelhose3exNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.delhose3exColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdelhose3exNull()
            Me(Me.tableGetHosePipingInspectionData.delhose3exColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdelhose4oNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.delhose4oColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdelhose4oNull()
            Me(Me.tableGetHosePipingInspectionData.delhose4oColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdelhose4dNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.delhose4dColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdelhose4dNull()
            Me(Me.tableGetHosePipingInspectionData.delhose4dColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdelhose4exNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.delhose4exColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdelhose4exNull()
            Me(Me.tableGetHosePipingInspectionData.delhose4exColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdelhose5oNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.delhose5oColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdelhose5oNull()
            Me(Me.tableGetHosePipingInspectionData.delhose5oColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdelhose5dNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.delhose5dColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdelhose5dNull()
            Me(Me.tableGetHosePipingInspectionData.delhose5dColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdelhose5exNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.delhose5exColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdelhose5exNull()
            Me(Me.tableGetHosePipingInspectionData.delhose5exColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdelhose6oNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.delhose6oColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdelhose6oNull()
            Me(Me.tableGetHosePipingInspectionData.delhose6oColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdelhose6dNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.delhose6dColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdelhose6dNull()
            Me(Me.tableGetHosePipingInspectionData.delhose6dColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdelhose6exNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.delhose6exColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdelhose6exNull()
            Me(Me.tableGetHosePipingInspectionData.delhose6exColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdelhose7oNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.delhose7oColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdelhose7oNull()
            Me(Me.tableGetHosePipingInspectionData.delhose7oColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdelhose7dNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.delhose7dColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdelhose7dNull()
            Me(Me.tableGetHosePipingInspectionData.delhose7dColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdelhose7exNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.delhose7exColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdelhose7exNull()
            Me(Me.tableGetHosePipingInspectionData.delhose7exColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdelhose8oNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.delhose8oColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdelhose8oNull()
            Me(Me.tableGetHosePipingInspectionData.delhose8oColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdelhose8dNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.delhose8dColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdelhose8dNull()
            Me(Me.tableGetHosePipingInspectionData.delhose8dColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdelhose8exNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.delhose8exColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdelhose8exNull()
            Me(Me.tableGetHosePipingInspectionData.delhose8exColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdelhose9oNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.delhose9oColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdelhose9oNull()
            Me(Me.tableGetHosePipingInspectionData.delhose9oColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdelhose9dNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.delhose9dColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdelhose9dNull()
            Me(Me.tableGetHosePipingInspectionData.delhose9dColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdelhose9exNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.delhose9exColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdelhose9exNull()
            Me(Me.tableGetHosePipingInspectionData.delhose9exColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispiping1oNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.piping1oColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpiping1oNull()
            Me(Me.tableGetHosePipingInspectionData.piping1oColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispiping1dNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.piping1dColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpiping1dNull()
            Me(Me.tableGetHosePipingInspectionData.piping1dColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispiping1expNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.piping1expColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpiping1expNull()
            Me(Me.tableGetHosePipingInspectionData.piping1expColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispiping2oNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.piping2oColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpiping2oNull()
            Me(Me.tableGetHosePipingInspectionData.piping2oColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispiping2dNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.piping2dColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpiping2dNull()
            Me(Me.tableGetHosePipingInspectionData.piping2dColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispiping2expNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.piping2expColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpiping2expNull()
            Me(Me.tableGetHosePipingInspectionData.piping2expColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispiping3oNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.piping3oColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpiping3oNull()
            Me(Me.tableGetHosePipingInspectionData.piping3oColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispiping3dNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.piping3dColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpiping3dNull()
            Me(Me.tableGetHosePipingInspectionData.piping3dColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispiping3expNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.piping3expColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpiping3expNull()
            Me(Me.tableGetHosePipingInspectionData.piping3expColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispiping4oNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.piping4oColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpiping4oNull()
            Me(Me.tableGetHosePipingInspectionData.piping4oColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispiping4dNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.piping4dColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpiping4dNull()
            Me(Me.tableGetHosePipingInspectionData.piping4dColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispiping4expNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.piping4expColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpiping4expNull()
            Me(Me.tableGetHosePipingInspectionData.piping4expColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispiping5oNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.piping5oColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpiping5oNull()
            Me(Me.tableGetHosePipingInspectionData.piping5oColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispiping5dNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.piping5dColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpiping5dNull()
            Me(Me.tableGetHosePipingInspectionData.piping5dColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispiping5expNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.piping5expColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpiping5expNull()
            Me(Me.tableGetHosePipingInspectionData.piping5expColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispiping6oNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.piping6oColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpiping6oNull()
            Me(Me.tableGetHosePipingInspectionData.piping6oColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispiping6dNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.piping6dColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpiping6dNull()
            Me(Me.tableGetHosePipingInspectionData.piping6dColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispiping6expNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.piping6expColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpiping6expNull()
            Me(Me.tableGetHosePipingInspectionData.piping6expColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispiping7oNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.piping7oColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpiping7oNull()
            Me(Me.tableGetHosePipingInspectionData.piping7oColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispiping7dNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.piping7dColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpiping7dNull()
            Me(Me.tableGetHosePipingInspectionData.piping7dColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispiping7expNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.piping7expColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpiping7expNull()
            Me(Me.tableGetHosePipingInspectionData.piping7expColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispiping8oNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.piping8oColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpiping8oNull()
            Me(Me.tableGetHosePipingInspectionData.piping8oColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispiping8dNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.piping8dColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpiping8dNull()
            Me(Me.tableGetHosePipingInspectionData.piping8dColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispiping8expNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.piping8expColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpiping8expNull()
            Me(Me.tableGetHosePipingInspectionData.piping8expColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsevalveoNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.evalveoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetevalveoNull()
            Me(Me.tableGetHosePipingInspectionData.evalveoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsevalvedNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.evalvedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetevalvedNull()
            Me(Me.tableGetHosePipingInspectionData.evalvedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsevalveexplNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.evalveexplColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetevalveexplNull()
            Me(Me.tableGetHosePipingInspectionData.evalveexplColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istank1oNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.tank1oColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settank1oNull()
            Me(Me.tableGetHosePipingInspectionData.tank1oColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istank1dNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.tank1dColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settank1dNull()
            Me(Me.tableGetHosePipingInspectionData.tank1dColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istank1explNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.tank1explColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settank1explNull()
            Me(Me.tableGetHosePipingInspectionData.tank1explColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istank2oNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.tank2oColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settank2oNull()
            Me(Me.tableGetHosePipingInspectionData.tank2oColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istank2dNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.tank2dColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settank2dNull()
            Me(Me.tableGetHosePipingInspectionData.tank2dColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istank2explNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.tank2explColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settank2explNull()
            Me(Me.tableGetHosePipingInspectionData.tank2explColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istank3oNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.tank3oColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settank3oNull()
            Me(Me.tableGetHosePipingInspectionData.tank3oColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istank3dNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.tank3dColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settank3dNull()
            Me(Me.tableGetHosePipingInspectionData.tank3dColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istank3explNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.tank3explColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settank3explNull()
            Me(Me.tableGetHosePipingInspectionData.tank3explColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istank4oNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.tank4oColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settank4oNull()
            Me(Me.tableGetHosePipingInspectionData.tank4oColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istank4dNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.tank4dColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settank4dNull()
            Me(Me.tableGetHosePipingInspectionData.tank4dColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istank4explNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.tank4explColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settank4explNull()
            Me(Me.tableGetHosePipingInspectionData.tank4explColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IshoseidnumNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.hoseidnumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SethoseidnumNull()
            Me(Me.tableGetHosePipingInspectionData.hoseidnumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IshosedateNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.hosedateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SethosedateNull()
            Me(Me.tableGetHosePipingInspectionData.hosedateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstankokNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.tankokColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettankokNull()
            Me(Me.tableGetHosePipingInspectionData.tankokColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    Partial Public Class GetHosePipingInspectionDataRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetHosePipingInspectionDataRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetHosePipingInspectionDataRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetHosePipingInspectionDataRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetIntDeptTransferPrintDetailRow
        Inherits Global.System.Data.DataRow
        
        Private tableGetIntDeptTransferPrintDetail As GetIntDeptTransferPrintDetailDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetIntDeptTransferPrintDetail = CType(Me.Table,GetIntDeptTransferPrintDetailDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TicketID() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetIntDeptTransferPrintDetail.TicketIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TicketID' in table 'GetIntDeptTransferPrintDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetIntDeptTransferPrintDetail.TicketIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BillingDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableGetIntDeptTransferPrintDetail.BillingDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillingDate' in table 'GetIntDeptTransferPrintDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetIntDeptTransferPrintDetail.BillingDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BillingTime() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetIntDeptTransferPrintDetail.BillingTimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillingTime' in table 'GetIntDeptTransferPrintDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetIntDeptTransferPrintDetail.BillingTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CoopName() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetIntDeptTransferPrintDetail.CoopNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CoopName' in table 'GetIntDeptTransferPrintDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetIntDeptTransferPrintDetail.CoopNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CoopAddr1() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetIntDeptTransferPrintDetail.CoopAddr1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CoopAddr1' in table 'GetIntDeptTransferPrintDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetIntDeptTransferPrintDetail.CoopAddr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CoopAddr2() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetIntDeptTransferPrintDetail.CoopAddr2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CoopAddr2' in table 'GetIntDeptTransferPrintDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetIntDeptTransferPrintDetail.CoopAddr2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Driver() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetIntDeptTransferPrintDetail.DriverColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Driver' in table 'GetIntDeptTransferPrintDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetIntDeptTransferPrintDetail.DriverColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ReportTitle() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetIntDeptTransferPrintDetail.ReportTitleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReportTitle' in table 'GetIntDeptTransferPrintDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetIntDeptTransferPrintDetail.ReportTitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DetailLine() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetIntDeptTransferPrintDetail.DetailLineColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DetailLine' in table 'GetIntDeptTransferPrintDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetIntDeptTransferPrintDetail.DetailLineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTicketIDNull() As Boolean
            Return Me.IsNull(Me.tableGetIntDeptTransferPrintDetail.TicketIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTicketIDNull()
            Me(Me.tableGetIntDeptTransferPrintDetail.TicketIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBillingDateNull() As Boolean
            Return Me.IsNull(Me.tableGetIntDeptTransferPrintDetail.BillingDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBillingDateNull()
            Me(Me.tableGetIntDeptTransferPrintDetail.BillingDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBillingTimeNull() As Boolean
            Return Me.IsNull(Me.tableGetIntDeptTransferPrintDetail.BillingTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBillingTimeNull()
            Me(Me.tableGetIntDeptTransferPrintDetail.BillingTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCoopNameNull() As Boolean
            Return Me.IsNull(Me.tableGetIntDeptTransferPrintDetail.CoopNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCoopNameNull()
            Me(Me.tableGetIntDeptTransferPrintDetail.CoopNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCoopAddr1Null() As Boolean
            Return Me.IsNull(Me.tableGetIntDeptTransferPrintDetail.CoopAddr1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCoopAddr1Null()
            Me(Me.tableGetIntDeptTransferPrintDetail.CoopAddr1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCoopAddr2Null() As Boolean
            Return Me.IsNull(Me.tableGetIntDeptTransferPrintDetail.CoopAddr2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCoopAddr2Null()
            Me(Me.tableGetIntDeptTransferPrintDetail.CoopAddr2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDriverNull() As Boolean
            Return Me.IsNull(Me.tableGetIntDeptTransferPrintDetail.DriverColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDriverNull()
            Me(Me.tableGetIntDeptTransferPrintDetail.DriverColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReportTitleNull() As Boolean
            Return Me.IsNull(Me.tableGetIntDeptTransferPrintDetail.ReportTitleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReportTitleNull()
            Me(Me.tableGetIntDeptTransferPrintDetail.ReportTitleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDetailLineNull() As Boolean
            Return Me.IsNull(Me.tableGetIntDeptTransferPrintDetail.DetailLineColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDetailLineNull()
            Me(Me.tableGetIntDeptTransferPrintDetail.DetailLineColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    Partial Public Class GetIntDeptTransferPrintDetailRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetIntDeptTransferPrintDetailRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetIntDeptTransferPrintDetailRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetIntDeptTransferPrintDetailRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetInventoryRow
        Inherits Global.System.Data.DataRow
        
        Private tableGetInventory As GetInventoryDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetInventory = CType(Me.Table,GetInventoryDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property item_no() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetInventory.item_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'item_no' in table 'GetInventory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetInventory.item_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property indesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetInventory.indescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'indesc' in table 'GetInventory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetInventory.indescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property beg_inv() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetInventory.beg_invColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'beg_inv' in table 'GetInventory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetInventory.beg_invColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property loaded() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetInventory.loadedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'loaded' in table 'GetInventory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetInventory.loadedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property returned() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetInventory.returnedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'returned' in table 'GetInventory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetInventory.returnedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property end_inv() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetInventory.end_invColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'end_inv' in table 'GetInventory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetInventory.end_invColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property actualinv() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetInventory.actualinvColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'actualinv' in table 'GetInventory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetInventory.actualinvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isitem_noNull() As Boolean
            Return Me.IsNull(Me.tableGetInventory.item_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setitem_noNull()
            Me(Me.tableGetInventory.item_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsindescNull() As Boolean
            Return Me.IsNull(Me.tableGetInventory.indescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetindescNull()
            Me(Me.tableGetInventory.indescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbeg_invNull() As Boolean
            Return Me.IsNull(Me.tableGetInventory.beg_invColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbeg_invNull()
            Me(Me.tableGetInventory.beg_invColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsloadedNull() As Boolean
            Return Me.IsNull(Me.tableGetInventory.loadedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetloadedNull()
            Me(Me.tableGetInventory.loadedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsreturnedNull() As Boolean
            Return Me.IsNull(Me.tableGetInventory.returnedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetreturnedNull()
            Me(Me.tableGetInventory.returnedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isend_invNull() As Boolean
            Return Me.IsNull(Me.tableGetInventory.end_invColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setend_invNull()
            Me(Me.tableGetInventory.end_invColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsactualinvNull() As Boolean
            Return Me.IsNull(Me.tableGetInventory.actualinvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetactualinvNull()
            Me(Me.tableGetInventory.actualinvColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    Partial Public Class GetInventoryRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetInventoryRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetInventoryRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetInventoryRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetInventoryViewRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetInventoryView = CType(Me.Table,GetInventoryViewDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Item__() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetInventoryView._Item__Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Item #' in table 'GetInventoryView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetInventoryView._Item__Column) = value
            End Set
        End Property
    End Class
    
    Partial Public Class GetInventoryViewRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetInventoryViewRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetInventoryViewRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetInventoryViewRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class GetInvoicePrintDetailDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "GetInvoicePrintDetail"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CoopNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoopName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CoopAddr1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoopAddr1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CoopAddr2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoopAddr2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TicketNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTicketNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BillingDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillingDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BillingTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillingTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DriverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDriver
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CustomerIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustomerID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CustomerNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustomerName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CustomerAddr1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustomerAddr1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CustomerCityStZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustomerCityStZip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InvoiceSubTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvoiceSubTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SalesTaxOnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalesTaxOn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SalesTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalesTax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InvoiceTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvoiceTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ItemIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DetailLineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDetailLine
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TicketMessageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTicketMessage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TicketCommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTicketComment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property intKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnintKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CustomerAddr2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustomerAddr2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As GetInvoicePrintDetailRow
            Get
                Return CType(Me.Rows(index),GetInvoicePrintDetailRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddGetInvoicePrintDetailRow(ByVal row As GetInvoicePrintDetailRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddGetInvoicePrintDetailRow(ByVal CoopName As String, ByVal CoopAddr1 As String, ByVal CoopAddr2 As String, ByVal TicketNo As String, ByVal BillingDate As Date, ByVal BillingTime As String, ByVal Driver As String, ByVal CustomerID As String, ByVal CustomerName As String, ByVal CustomerAddr1 As String, ByVal CustomerCityStZip As String, ByVal InvoiceSubTotal As Decimal, ByVal SalesTaxOn As Decimal, ByVal SalesTax As Decimal, ByVal InvoiceTotal As Decimal, ByVal ItemID As String, ByVal DetailLine As String, ByVal TicketMessage As String, ByVal TicketComment As String, ByVal intKey As Integer, ByVal CustomerAddr2 As String) As GetInvoicePrintDetailRow
            Dim rowGetInvoicePrintDetailRow As GetInvoicePrintDetailRow = CType(Me.NewRow,GetInvoicePrintDetailRow)
            Dim columnValuesArray() As Object = New Object() {CoopName, CoopAddr1, CoopAddr2, TicketNo, BillingDate, BillingTime, Driver, CustomerID, CustomerName, CustomerAddr1, CustomerCityStZip, InvoiceSubTotal, SalesTaxOn, SalesTax, InvoiceTotal, ItemID, DetailLine, TicketMessage, TicketComment, intKey, CustomerAddr2}
            rowGetInvoicePrintDetailRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGetInvoicePrintDetailRow)
            Return rowGetInvoicePrintDetailRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As GetInvoicePrintDetailDataTable = CType(MyBase.Clone,GetInvoicePrintDetailDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New GetInvoicePrintDetailDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCoopName = MyBase.Columns("CoopName")
            Me.columnCoopAddr1 = MyBase.Columns("CoopAddr1")
            Me.columnCoopAddr2 = MyBase.Columns("CoopAddr2")
            Me.columnTicketNo = MyBase.Columns("TicketNo")
            Me.columnBillingDate = MyBase.Columns("BillingDate")
            Me.columnBillingTime = MyBase.Columns("BillingTime")
            Me.columnDriver = MyBase.Columns("Driver")
            Me.columnCustomerID = MyBase.Columns("CustomerID")
            Me.columnCustomerName = MyBase.Columns("CustomerName")
            Me.columnCustomerAddr1 = MyBase.Columns("CustomerAddr1")
            Me.columnCustomerCityStZip = MyBase.Columns("CustomerCityStZip")
            Me.columnInvoiceSubTotal = MyBase.Columns("InvoiceSubTotal")
            Me.columnSalesTaxOn = MyBase.Columns("SalesTaxOn")
            Me.columnSalesTax = MyBase.Columns("SalesTax")
            Me.columnInvoiceTotal = MyBase.Columns("InvoiceTotal")
            Me.columnItemID = MyBase.Columns("ItemID")
            Me.columnDetailLine = MyBase.Columns("DetailLine")
            Me.columnTicketMessage = MyBase.Columns("TicketMessage")
            Me.columnTicketComment = MyBase.Columns("TicketComment")
            Me.columnintKey = MyBase.Columns("intKey")
            Me.columnCustomerAddr2 = MyBase.Columns("CustomerAddr2")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCoopName = New Global.System.Data.DataColumn("CoopName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoopName)
            Me.columnCoopAddr1 = New Global.System.Data.DataColumn("CoopAddr1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoopAddr1)
            Me.columnCoopAddr2 = New Global.System.Data.DataColumn("CoopAddr2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoopAddr2)
            Me.columnTicketNo = New Global.System.Data.DataColumn("TicketNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTicketNo)
            Me.columnBillingDate = New Global.System.Data.DataColumn("BillingDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillingDate)
            Me.columnBillingTime = New Global.System.Data.DataColumn("BillingTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillingTime)
            Me.columnDriver = New Global.System.Data.DataColumn("Driver", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDriver)
            Me.columnCustomerID = New Global.System.Data.DataColumn("CustomerID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerID)
            Me.columnCustomerName = New Global.System.Data.DataColumn("CustomerName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerName)
            Me.columnCustomerAddr1 = New Global.System.Data.DataColumn("CustomerAddr1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerAddr1)
            Me.columnCustomerCityStZip = New Global.System.Data.DataColumn("CustomerCityStZip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerCityStZip)
            Me.columnInvoiceSubTotal = New Global.System.Data.DataColumn("InvoiceSubTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoiceSubTotal)
            Me.columnSalesTaxOn = New Global.System.Data.DataColumn("SalesTaxOn", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalesTaxOn)
            Me.columnSalesTax = New Global.System.Data.DataColumn("SalesTax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalesTax)
            Me.columnInvoiceTotal = New Global.System.Data.DataColumn("InvoiceTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoiceTotal)
            Me.columnItemID = New Global.System.Data.DataColumn("ItemID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemID)
            Me.columnDetailLine = New Global.System.Data.DataColumn("DetailLine", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetailLine)
            Me.columnTicketMessage = New Global.System.Data.DataColumn("TicketMessage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTicketMessage)
            Me.columnTicketComment = New Global.System.Data.DataColumn("TicketComment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTicketComment)
            Me.columnintKey = New Global.System.Data.DataColumn("intKey", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnintKey)
            Me.columnCustomerAddr2 = New Global.System.Data.DataColumn("CustomerAddr2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerAddr2)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewGetInvoicePrintDetailRow() As GetInvoicePrintDetailRow
            Return CType(Me.NewRow,GetInvoicePrintDetailRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GetInvoicePrintDetailRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GetInvoicePrintDetailRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.GetInvoicePrintDetailRowChangedEvent) Is Nothing) Then
                RaiseEvent GetInvoicePrintDetailRowChanged(Me, New GetInvoicePrintDetailRowChangeEvent(CType(e.Row,GetInvoicePrintDetailRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.GetInvoicePrintDetailRowChangingEvent) Is Nothing) Then
                RaiseEvent GetInvoicePrintDetailRowChanging(Me, New GetInvoicePrintDetailRowChangeEvent(CType(e.Row,GetInvoicePrintDetailRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.GetInvoicePrintDetailRowDeletedEvent) Is Nothing) Then
                RaiseEvent GetInvoicePrintDetailRowDeleted(Me, New GetInvoicePrintDetailRowChangeEvent(CType(e.Row,GetInvoicePrintDetailRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.GetInvoicePrintDetailRowDeletingEvent) Is Nothing) Then
                RaiseEvent GetInvoicePrintDetailRowDeleting(Me, New GetInvoicePrintDetailRowChangeEvent(CType(e.Row,GetInvoicePrintDetailRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveGetInvoicePrintDetailRow(ByVal row As GetInvoicePrintDetailRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ET2000TSDataSet = New ET2000TSDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "GetInvoicePrintDetailDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    Partial Public Class GetInvoicePrintDetailRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDriverNull()
            Me(Me.tableGetInvoicePrintDetail.DriverColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustomerIDNull() As Boolean
            Return Me.IsNull(Me.tableGetInvoicePrintDetail.CustomerIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustomerIDNull()
            Me(Me.tableGetInvoicePrintDetail.CustomerIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustomerNameNull() As Boolean
            Return Me.IsNull(Me.tableGetInvoicePrintDetail.CustomerNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustomerNameNull()
            Me(Me.tableGetInvoicePrintDetail.CustomerNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustomerAddr1Null() As Boolean
            Return Me.IsNull(Me.tableGetInvoicePrintDetail.CustomerAddr1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustomerAddr1Null()
            Me(Me.tableGetInvoicePrintDetail.CustomerAddr1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustomerCityStZipNull() As Boolean
            Return Me.IsNull(Me.tableGetInvoicePrintDetail.CustomerCityStZipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustomerCityStZipNull()
            Me(Me.tableGetInvoicePrintDetail.CustomerCityStZipColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInvoiceSubTotalNull() As Boolean
            Return Me.IsNull(Me.tableGetInvoicePrintDetail.InvoiceSubTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInvoiceSubTotalNull()
            Me(Me.tableGetInvoicePrintDetail.InvoiceSubTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSalesTaxOnNull() As Boolean
            Return Me.IsNull(Me.tableGetInvoicePrintDetail.SalesTaxOnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSalesTaxOnNull()
            Me(Me.tableGetInvoicePrintDetail.SalesTaxOnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSalesTaxNull() As Boolean
            Return Me.IsNull(Me.tableGetInvoicePrintDetail.SalesTaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSalesTaxNull()
            Me(Me.tableGetInvoicePrintDetail.SalesTaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInvoiceTotalNull() As Boolean
            Return Me.IsNull(Me.tableGetInvoicePrintDetail.InvoiceTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInvoiceTotalNull()
            Me(Me.tableGetInvoicePrintDetail.InvoiceTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItemIDNull() As Boolean
            Return Me.IsNull(Me.tableGetInvoicePrintDetail.ItemIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItemIDNull()
            Me(Me.tableGetInvoicePrintDetail.ItemIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDetailLineNull() As Boolean
            Return Me.IsNull(Me.tableGetInvoicePrintDetail.DetailLineColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDetailLineNull()
            Me(Me.tableGetInvoicePrintDetail.DetailLineColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTicketMessageNull() As Boolean
            Return Me.IsNull(Me.tableGetInvoicePrintDetail.TicketMessageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTicketMessageNull()
            Me(Me.tableGetInvoicePrintDetail.TicketMessageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTicketCommentNull() As Boolean
            Return Me.IsNull(Me.tableGetInvoicePrintDetail.TicketCommentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTicketCommentNull()
            Me(Me.tableGetInvoicePrintDetail.TicketCommentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsintKeyNull() As Boolean
            Return Me.IsNull(Me.tableGetInvoicePrintDetail.intKeyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetintKeyNull()
            Me(Me.tableGetInvoicePrintDetail.intKeyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustomerAddr2Null() As Boolean
            Return Me.IsNull(Me.tableGetInvoicePrintDetail.CustomerAddr2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustomerAddr2Null()
            Me(Me.tableGetInvoicePrintDetail.CustomerAddr2Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    Partial Public Class GetInvoicePrintDetailRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetInvoicePrintDetailRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetInvoicePrintDetailRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetInvoicePrintDetailRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetItemDiscountsRow
        Inherits Global.System.Data.DataRow
        
        Private tableGetItemDiscounts As GetItemDiscountsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetItemDiscounts = CType(Me.Table,GetItemDiscountsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dsamt() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetItemDiscounts.dsamtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dsamt' in table 'GetItemDiscounts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetItemDiscounts.dsamtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dsdesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetItemDiscounts.dsdescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dsdesc' in table 'GetItemDiscounts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetItemDiscounts.dsdescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrSelected() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetItemDiscounts.chrSelectedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrSelected' in table 'GetItemDiscounts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetItemDiscounts.chrSelectedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dsprt() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetItemDiscounts.dsprtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dsprt' in table 'GetItemDiscounts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetItemDiscounts.dsprtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dsitem() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetItemDiscounts.dsitemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dsitem' in table 'GetItemDiscounts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetItemDiscounts.dsitemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dspord() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetItemDiscounts.dspordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dspord' in table 'GetItemDiscounts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetItemDiscounts.dspordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dsqty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetItemDiscounts.dsqtyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dsqty' in table 'GetItemDiscounts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetItemDiscounts.dsqtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dsdesc1() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetItemDiscounts.dsdesc1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dsdesc1' in table 'GetItemDiscounts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetItemDiscounts.dsdesc1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dsamt1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetItemDiscounts.dsamt1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dsamt1' in table 'GetItemDiscounts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetItemDiscounts.dsamt1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdsamtNull() As Boolean
            Return Me.IsNull(Me.tableGetItemDiscounts.dsamtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdsamtNull()
            Me(Me.tableGetItemDiscounts.dsamtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdsdescNull() As Boolean
            Return Me.IsNull(Me.tableGetItemDiscounts.dsdescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdsdescNull()
            Me(Me.tableGetItemDiscounts.dsdescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrSelectedNull() As Boolean
            Return Me.IsNull(Me.tableGetItemDiscounts.chrSelectedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrSelectedNull()
            Me(Me.tableGetItemDiscounts.chrSelectedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdsprtNull() As Boolean
            Return Me.IsNull(Me.tableGetItemDiscounts.dsprtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdsprtNull()
            Me(Me.tableGetItemDiscounts.dsprtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdsitemNull() As Boolean
            Return Me.IsNull(Me.tableGetItemDiscounts.dsitemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdsitemNull()
            Me(Me.tableGetItemDiscounts.dsitemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdspordNull() As Boolean
            Return Me.IsNull(Me.tableGetItemDiscounts.dspordColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdspordNull()
            Me(Me.tableGetItemDiscounts.dspordColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdsqtyNull() As Boolean
            Return Me.IsNull(Me.tableGetItemDiscounts.dsqtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdsqtyNull()
            Me(Me.tableGetItemDiscounts.dsqtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdsdesc1Null() As Boolean
            Return Me.IsNull(Me.tableGetItemDiscounts.dsdesc1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdsdesc1Null()
            Me(Me.tableGetItemDiscounts.dsdesc1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdsamt1Null() As Boolean
            Return Me.IsNull(Me.tableGetItemDiscounts.dsamt1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdsamt1Null()
            Me(Me.tableGetItemDiscounts.dsamt1Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    Partial Public Class GetItemDiscountsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetItemDiscountsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetItemDiscountsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetItemDiscountsRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetItemsRow
        Inherits Global.System.Data.DataRow
        
        Private tableGetItems As GetItemsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetItems = CType(Me.Table,GetItemsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property initm() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetItems.initmColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'initm' in table 'GetItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetItems.initmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property indesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetItems.indescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'indesc' in table 'GetItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetItems.indescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property salact() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetItems.salactColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'salact' in table 'GetItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetItems.salactColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinitmNull() As Boolean
            Return Me.IsNull(Me.tableGetItems.initmColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinitmNull()
            Me(Me.tableGetItems.initmColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsindescNull() As Boolean
            Return Me.IsNull(Me.tableGetItems.indescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetindescNull()
            Me(Me.tableGetItems.indescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssalactNull() As Boolean
            Return Me.IsNull(Me.tableGetItems.salactColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsalactNull()
            Me(Me.tableGetItems.salactColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    Partial Public Class GetItemsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetItemsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetItemsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetItemsRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetLaptopTermsMessageRow
        Inherits Global.System.Data.DataRow
        
        Private tableGetLaptopTermsMessage As GetLaptopTermsMessageDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetLaptopTermsMessage = CType(Me.Table,GetLaptopTermsMessageDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property intID() As Integer
            Get
                Return CType(Me(Me.tableGetLaptopTermsMessage.intIDColumn),Integer)
            End Get
            Set
                Me(Me.tableGetLaptopTermsMessage.intIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrID() As String
            Get
                Return CType(Me(Me.tableGetLaptopTermsMessage.chrIDColumn),String)
            End Get
            Set
                Me(Me.tableGetLaptopTermsMessage.chrIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrParamDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetLaptopTermsMessage.chrParamDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrParamDesc' in table 'GetLaptopTermsMessage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetLaptopTermsMessage.chrParamDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vchrParamValue() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetLaptopTermsMessage.vchrParamValueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vchrParamValue' in table 'GetLaptopTermsMessage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetLaptopTermsMessage.vchrParamValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrParamType() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetLaptopTermsMessage.chrParamTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrParamType' in table 'GetLaptopTermsMessage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetLaptopTermsMessage.chrParamTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property intDisplaySize() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGetLaptopTermsMessage.intDisplaySizeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'intDisplaySize' in table 'GetLaptopTermsMessage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetLaptopTermsMessage.intDisplaySizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property intSortOrder() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGetLaptopTermsMessage.intSortOrderColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'intSortOrder' in table 'GetLaptopTermsMessage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetLaptopTermsMessage.intSortOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property intPageNumber() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGetLaptopTermsMessage.intPageNumberColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'intPageNumber' in table 'GetLaptopTermsMessage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetLaptopTermsMessage.intPageNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrValidationCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetLaptopTermsMessage.chrValidationCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrValidationCode' in table 'GetLaptopTermsMessage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetLaptopTermsMessage.chrValidationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrShowValidation() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetLaptopTermsMessage.chrShowValidationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrShowValidation' in table 'GetLaptopTermsMessage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetLaptopTermsMessage.chrShowValidationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrParamDescNull() As Boolean
            Return Me.IsNull(Me.tableGetLaptopTermsMessage.chrParamDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrParamDescNull()
            Me(Me.tableGetLaptopTermsMessage.chrParamDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvchrParamValueNull() As Boolean
            Return Me.IsNull(Me.tableGetLaptopTermsMessage.vchrParamValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvchrParamValueNull()
            Me(Me.tableGetLaptopTermsMessage.vchrParamValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrParamTypeNull() As Boolean
            Return Me.IsNull(Me.tableGetLaptopTermsMessage.chrParamTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrParamTypeNull()
            Me(Me.tableGetLaptopTermsMessage.chrParamTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsintDisplaySizeNull() As Boolean
            Return Me.IsNull(Me.tableGetLaptopTermsMessage.intDisplaySizeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetintDisplaySizeNull()
            Me(Me.tableGetLaptopTermsMessage.intDisplaySizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsintSortOrderNull() As Boolean
            Return Me.IsNull(Me.tableGetLaptopTermsMessage.intSortOrderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetintSortOrderNull()
            Me(Me.tableGetLaptopTermsMessage.intSortOrderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsintPageNumberNull() As Boolean
            Return Me.IsNull(Me.tableGetLaptopTermsMessage.intPageNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetintPageNumberNull()
            Me(Me.tableGetLaptopTermsMessage.intPageNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrValidationCodeNull() As Boolean
            Return Me.IsNull(Me.tableGetLaptopTermsMessage.chrValidationCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrValidationCodeNull()
            Me(Me.tableGetLaptopTermsMessage.chrValidationCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrShowValidationNull() As Boolean
            Return Me.IsNull(Me.tableGetLaptopTermsMessage.chrShowValidationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrShowValidationNull()
            Me(Me.tableGetLaptopTermsMessage.chrShowValidationColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    Partial Public Class GetLaptopTermsMessageRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetLaptopTermsMessageRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetLaptopTermsMessageRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetLaptopTermsMessageRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetLastInvoiceViewRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetLastInvoiceView = CType(Me.Table,GetLastInvoiceViewDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ticket_no() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetLastInvoiceView.ticket_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ticket_no' in table 'GetLastInvoiceView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetLastInvoiceView.ticket_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DetailLine() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetLastInvoiceView.DetailLineColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DetailLine' in table 'GetLastInvoiceView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetLastInvoiceView.DetailLineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isticket_noNull() As Boolean
            Return Me.IsNull(Me.tableGetLastInvoiceView.ticket_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setticket_noNull()
            Me(Me.tableGetLastInvoiceView.ticket_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDetailLineNull() As Boolean
            Return Me.IsNull(Me.tableGetLastInvoiceView.DetailLineColumn)
        End Function
    End Class
    
    Partial Public Class GetLastInvoiceViewRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetLastInvoiceViewRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetLastInvoiceViewRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetLastInvoiceViewRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetMasterLocationRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetMasterLocationRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetMasterLocationRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetMasterLocationRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetMeterItemsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetMeterItemsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetMeterItemsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetMeterItemsRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetMTDGallonSummaryRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalAccountForNull()
            Me(Me.tableGetMTDGallonSummary.TotalAccountForColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAmountLoadedNull() As Boolean
            Return Me.IsNull(Me.tableGetMTDGallonSummary.AmountLoadedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAmountLoadedNull()
            Me(Me.tableGetMTDGallonSummary.AmountLoadedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBalEndOfDayNull() As Boolean
            Return Me.IsNull(Me.tableGetMTDGallonSummary.BalEndOfDayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBalEndOfDayNull()
            Me(Me.tableGetMTDGallonSummary.BalEndOfDayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActualInventoryNull() As Boolean
            Return Me.IsNull(Me.tableGetMTDGallonSummary.ActualInventoryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActualInventoryNull()
            Me(Me.tableGetMTDGallonSummary.ActualInventoryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOverShortNull() As Boolean
            Return Me.IsNull(Me.tableGetMTDGallonSummary.OverShortColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOverShortNull()
            Me(Me.tableGetMTDGallonSummary.OverShortColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    Partial Public Class GetMTDGallonSummaryRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetMTDGallonSummaryRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetMTDGallonSummaryRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetMTDGallonSummaryRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetPrepaidFuelItemsRow
        Inherits Global.System.Data.DataRow
        
        Private tableGetPrepaidFuelItems As GetPrepaidFuelItemsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetPrepaidFuelItems = CType(Me.Table,GetPrepaidFuelItemsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property intID() As Integer
            Get
                Return CType(Me(Me.tableGetPrepaidFuelItems.intIDColumn),Integer)
            End Get
            Set
                Me(Me.tableGetPrepaidFuelItems.intIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrID() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetPrepaidFuelItems.chrIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrID' in table 'GetPrepaidFuelItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetPrepaidFuelItems.chrIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrParamDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetPrepaidFuelItems.chrParamDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrParamDesc' in table 'GetPrepaidFuelItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetPrepaidFuelItems.chrParamDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrParamValue() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetPrepaidFuelItems.chrParamValueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrParamValue' in table 'GetPrepaidFuelItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetPrepaidFuelItems.chrParamValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrParamType() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetPrepaidFuelItems.chrParamTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrParamType' in table 'GetPrepaidFuelItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetPrepaidFuelItems.chrParamTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property intDisplaySize() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGetPrepaidFuelItems.intDisplaySizeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'intDisplaySize' in table 'GetPrepaidFuelItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetPrepaidFuelItems.intDisplaySizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property intSortOrder() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGetPrepaidFuelItems.intSortOrderColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'intSortOrder' in table 'GetPrepaidFuelItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetPrepaidFuelItems.intSortOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property intPageNumber() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGetPrepaidFuelItems.intPageNumberColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'intPageNumber' in table 'GetPrepaidFuelItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetPrepaidFuelItems.intPageNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrValidationCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetPrepaidFuelItems.chrValidationCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrValidationCode' in table 'GetPrepaidFuelItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetPrepaidFuelItems.chrValidationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrShowValidation() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetPrepaidFuelItems.chrShowValidationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrShowValidation' in table 'GetPrepaidFuelItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetPrepaidFuelItems.chrShowValidationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrIDNull() As Boolean
            Return Me.IsNull(Me.tableGetPrepaidFuelItems.chrIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrIDNull()
            Me(Me.tableGetPrepaidFuelItems.chrIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrParamDescNull() As Boolean
            Return Me.IsNull(Me.tableGetPrepaidFuelItems.chrParamDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrParamDescNull()
            Me(Me.tableGetPrepaidFuelItems.chrParamDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrParamValueNull() As Boolean
            Return Me.IsNull(Me.tableGetPrepaidFuelItems.chrParamValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrParamValueNull()
            Me(Me.tableGetPrepaidFuelItems.chrParamValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrParamTypeNull() As Boolean
            Return Me.IsNull(Me.tableGetPrepaidFuelItems.chrParamTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrParamTypeNull()
            Me(Me.tableGetPrepaidFuelItems.chrParamTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsintDisplaySizeNull() As Boolean
            Return Me.IsNull(Me.tableGetPrepaidFuelItems.intDisplaySizeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetintDisplaySizeNull()
            Me(Me.tableGetPrepaidFuelItems.intDisplaySizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsintSortOrderNull() As Boolean
            Return Me.IsNull(Me.tableGetPrepaidFuelItems.intSortOrderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetintSortOrderNull()
            Me(Me.tableGetPrepaidFuelItems.intSortOrderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsintPageNumberNull() As Boolean
            Return Me.IsNull(Me.tableGetPrepaidFuelItems.intPageNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetintPageNumberNull()
            Me(Me.tableGetPrepaidFuelItems.intPageNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrValidationCodeNull() As Boolean
            Return Me.IsNull(Me.tableGetPrepaidFuelItems.chrValidationCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrValidationCodeNull()
            Me(Me.tableGetPrepaidFuelItems.chrValidationCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrShowValidationNull() As Boolean
            Return Me.IsNull(Me.tableGetPrepaidFuelItems.chrShowValidationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrShowValidationNull()
            Me(Me.tableGetPrepaidFuelItems.chrShowValidationColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    Partial Public Class GetPrepaidFuelItemsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetPrepaidFuelItemsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetPrepaidFuelItemsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetPrepaidFuelItemsRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetPriceLevelRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetPriceLevel = CType(Me.Table,GetPriceLevelDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property intID() As Integer
            Get
                Return CType(Me(Me.tableGetPriceLevel.intIDColumn),Integer)
            End Get
            Set
                Me(Me.tableGetPriceLevel.intIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrID() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetPriceLevel.chrIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrID' in table 'GetPriceLevel' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetPriceLevel.chrIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrParamDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetPriceLevel.chrParamDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrParamDesc' in table 'GetPriceLevel' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetPriceLevel.chrParamDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrParamValue() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetPriceLevel.chrParamValueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrParamValue' in table 'GetPriceLevel' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetPriceLevel.chrParamValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrParamType() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetPriceLevel.chrParamTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrParamType' in table 'GetPriceLevel' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetPriceLevel.chrParamTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property intDisplaySize() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGetPriceLevel.intDisplaySizeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'intDisplaySize' in table 'GetPriceLevel' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetPriceLevel.intDisplaySizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property intSortOrder() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGetPriceLevel.intSortOrderColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'intSortOrder' in table 'GetPriceLevel' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetPriceLevel.intSortOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property intPageNumber() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGetPriceLevel.intPageNumberColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'intPageNumber' in table 'GetPriceLevel' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetPriceLevel.intPageNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrValidationCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetPriceLevel.chrValidationCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrValidationCode' in table 'GetPriceLevel' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetPriceLevel.chrValidationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrShowValidation() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetPriceLevel.chrShowValidationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrShowValidation' in table 'GetPriceLevel' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetPriceLevel.chrShowValidationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrIDNull() As Boolean
            Return Me.IsNull(Me.tableGetPriceLevel.chrIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrIDNull()
            Me(Me.tableGetPriceLevel.chrIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrParamDescNull() As Boolean
            Return Me.IsNull(Me.tableGetPriceLevel.chrParamDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrParamDescNull()
            Me(Me.tableGetPriceLevel.chrParamDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrParamValueNull() As Boolean
            Return Me.IsNull(Me.tableGetPriceLevel.chrParamValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrParamValueNull()
            Me(Me.tableGetPriceLevel.chrParamValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrParamTypeNull() As Boolean
            Return Me.IsNull(Me.tableGetPriceLevel.chrParamTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrParamTypeNull()
            Me(Me.tableGetPriceLevel.chrParamTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsintDisplaySizeNull() As Boolean
            Return Me.IsNull(Me.tableGetPriceLevel.intDisplaySizeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetintDisplaySizeNull()
            Me(Me.tableGetPriceLevel.intDisplaySizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsintSortOrderNull() As Boolean
            Return Me.IsNull(Me.tableGetPriceLevel.intSortOrderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetintSortOrderNull()
            Me(Me.tableGetPriceLevel.intSortOrderColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    Partial Public Class GetPriceLevelRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetPriceLevelRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetPriceLevelRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetPriceLevelRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetProductPricesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetProductPricesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetProductPricesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetProductPricesRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetProductPricesViewRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetProductPricesViewRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetProductPricesViewRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetProductPricesViewRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetRebuildDataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrec_typeNull()
            Me(Me.tableGetRebuildData.rec_typeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isticket_noNull() As Boolean
            Return Me.IsNull(Me.tableGetRebuildData.ticket_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setticket_noNull()
            Me(Me.tableGetRebuildData.ticket_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsbdateNull() As Boolean
            Return Me.IsNull(Me.tableGetRebuildData.bdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetbdateNull()
            Me(Me.tableGetRebuildData.bdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istran_typeNull() As Boolean
            Return Me.IsNull(Me.tableGetRebuildData.tran_typeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settran_typeNull()
            Me(Me.tableGetRebuildData.tran_typeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispatr_noNull() As Boolean
            Return Me.IsNull(Me.tableGetRebuildData.patr_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpatr_noNull()
            Me(Me.tableGetRebuildData.patr_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColumn1Null() As Boolean
            Return Me.IsNull(Me.tableGetRebuildData.Column1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColumn1Null()
            Me(Me.tableGetRebuildData.Column1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColumn2Null() As Boolean
            Return Me.IsNull(Me.tableGetRebuildData.Column2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColumn2Null()
            Me(Me.tableGetRebuildData.Column2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdriver_noNull() As Boolean
            Return Me.IsNull(Me.tableGetRebuildData.driver_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdriver_noNull()
            Me(Me.tableGetRebuildData.driver_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColumn3Null() As Boolean
            Return Me.IsNull(Me.tableGetRebuildData.Column3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColumn3Null()
            Me(Me.tableGetRebuildData.Column3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColumn4Null() As Boolean
            Return Me.IsNull(Me.tableGetRebuildData.Column4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColumn4Null()
            Me(Me.tableGetRebuildData.Column4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColumn5Null() As Boolean
            Return Me.IsNull(Me.tableGetRebuildData.Column5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColumn5Null()
            Me(Me.tableGetRebuildData.Column5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColumn6Null() As Boolean
            Return Me.IsNull(Me.tableGetRebuildData.Column6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColumn6Null()
            Me(Me.tableGetRebuildData.Column6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColumn7Null() As Boolean
            Return Me.IsNull(Me.tableGetRebuildData.Column7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColumn7Null()
            Me(Me.tableGetRebuildData.Column7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColumn8Null() As Boolean
            Return Me.IsNull(Me.tableGetRebuildData.Column8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColumn8Null()
            Me(Me.tableGetRebuildData.Column8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColumn9Null() As Boolean
            Return Me.IsNull(Me.tableGetRebuildData.Column9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColumn9Null()
            Me(Me.tableGetRebuildData.Column9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColumn10Null() As Boolean
            Return Me.IsNull(Me.tableGetRebuildData.Column10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColumn10Null()
            Me(Me.tableGetRebuildData.Column10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColumn11Null() As Boolean
            Return Me.IsNull(Me.tableGetRebuildData.Column11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColumn11Null()
            Me(Me.tableGetRebuildData.Column11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColumn12Null() As Boolean
            Return Me.IsNull(Me.tableGetRebuildData.Column12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColumn12Null()
            Me(Me.tableGetRebuildData.Column12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isok_to_billNull() As Boolean
            Return Me.IsNull(Me.tableGetRebuildData.ok_to_billColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setok_to_billNull()
            Me(Me.tableGetRebuildData.ok_to_billColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColumn13Null() As Boolean
            Return Me.IsNull(Me.tableGetRebuildData.Column13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColumn13Null()
            Me(Me.tableGetRebuildData.Column13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvoidNull() As Boolean
            Return Me.IsNull(Me.tableGetRebuildData.voidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvoidNull()
            Me(Me.tableGetRebuildData.voidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstransmitdNull() As Boolean
            Return Me.IsNull(Me.tableGetRebuildData.transmitdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettransmitdNull()
            Me(Me.tableGetRebuildData.transmitdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrCommentNull() As Boolean
            Return Me.IsNull(Me.tableGetRebuildData.chrCommentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrCommentNull()
            Me(Me.tableGetRebuildData.chrCommentColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    Partial Public Class GetRebuildDataRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetRebuildDataRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetRebuildDataRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetRebuildDataRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetReceiptPrintDetailRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetReceiptPrintDetail = CType(Me.Table,GetReceiptPrintDetailDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TicketID() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReceiptPrintDetail.TicketIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TicketID' in table 'GetReceiptPrintDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReceiptPrintDetail.TicketIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BillingDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableGetReceiptPrintDetail.BillingDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillingDate' in table 'GetReceiptPrintDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReceiptPrintDetail.BillingDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BillingTime() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReceiptPrintDetail.BillingTimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillingTime' in table 'GetReceiptPrintDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReceiptPrintDetail.BillingTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CoopName() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReceiptPrintDetail.CoopNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CoopName' in table 'GetReceiptPrintDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReceiptPrintDetail.CoopNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CoopAddr1() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReceiptPrintDetail.CoopAddr1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CoopAddr1' in table 'GetReceiptPrintDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReceiptPrintDetail.CoopAddr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CoopAddr2() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReceiptPrintDetail.CoopAddr2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CoopAddr2' in table 'GetReceiptPrintDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReceiptPrintDetail.CoopAddr2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Driver() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReceiptPrintDetail.DriverColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Driver' in table 'GetReceiptPrintDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReceiptPrintDetail.DriverColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustomerName() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReceiptPrintDetail.CustomerNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomerName' in table 'GetReceiptPrintDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReceiptPrintDetail.CustomerNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustomerAddr1() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReceiptPrintDetail.CustomerAddr1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomerAddr1' in table 'GetReceiptPrintDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReceiptPrintDetail.CustomerAddr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustomerCityStZip() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReceiptPrintDetail.CustomerCityStZipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomerCityStZip' in table 'GetReceiptPrintDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReceiptPrintDetail.CustomerCityStZipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DetailLine() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReceiptPrintDetail.DetailLineColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DetailLine' in table 'GetReceiptPrintDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReceiptPrintDetail.DetailLineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TicketComment() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReceiptPrintDetail.TicketCommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TicketComment' in table 'GetReceiptPrintDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReceiptPrintDetail.TicketCommentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTicketIDNull() As Boolean
            Return Me.IsNull(Me.tableGetReceiptPrintDetail.TicketIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTicketIDNull()
            Me(Me.tableGetReceiptPrintDetail.TicketIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBillingDateNull() As Boolean
            Return Me.IsNull(Me.tableGetReceiptPrintDetail.BillingDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBillingDateNull()
            Me(Me.tableGetReceiptPrintDetail.BillingDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBillingTimeNull() As Boolean
            Return Me.IsNull(Me.tableGetReceiptPrintDetail.BillingTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBillingTimeNull()
            Me(Me.tableGetReceiptPrintDetail.BillingTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCoopNameNull() As Boolean
            Return Me.IsNull(Me.tableGetReceiptPrintDetail.CoopNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCoopNameNull()
            Me(Me.tableGetReceiptPrintDetail.CoopNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCoopAddr1Null() As Boolean
            Return Me.IsNull(Me.tableGetReceiptPrintDetail.CoopAddr1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCoopAddr1Null()
            Me(Me.tableGetReceiptPrintDetail.CoopAddr1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCoopAddr2Null() As Boolean
            Return Me.IsNull(Me.tableGetReceiptPrintDetail.CoopAddr2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCoopAddr2Null()
            Me(Me.tableGetReceiptPrintDetail.CoopAddr2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDriverNull() As Boolean
            Return Me.IsNull(Me.tableGetReceiptPrintDetail.DriverColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDriverNull()
            Me(Me.tableGetReceiptPrintDetail.DriverColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    Partial Public Class GetReceiptPrintDetailRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetReceiptPrintDetailRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetReceiptPrintDetailRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetReceiptPrintDetailRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetRecentCustomerListRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetRecentCustomerListRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetRecentCustomerListRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetRecentCustomerListRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetReprintBOLDataRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetReprintBOLDataRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetReprintBOLDataRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetReprintBOLDataRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetReprintBOLListRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetReprintBOLListRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetReprintBOLListRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetReprintBOLListRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetReprintDelDocDataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property reserved() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReprintDelDocData.reservedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'reserved' in table 'GetReprintDelDocData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReprintDelDocData.reservedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property detlortax() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReprintDelDocData.detlortaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'detlortax' in table 'GetReprintDelDocData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReprintDelDocData.detlortaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property transmitd() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGetReprintDelDocData.transmitdColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'transmitd' in table 'GetReprintDelDocData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReprintDelDocData.transmitdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pb_key() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetReprintDelDocData.pb_keyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pb_key' in table 'GetReprintDelDocData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReprintDelDocData.pb_keyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrStatusCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReprintDelDocData.chrStatusCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrStatusCode' in table 'GetReprintDelDocData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReprintDelDocData.chrStatusCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrComment() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReprintDelDocData.chrCommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrComment' in table 'GetReprintDelDocData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReprintDelDocData.chrCommentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property loc_no() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReprintDelDocData.loc_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'loc_no' in table 'GetReprintDelDocData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReprintDelDocData.loc_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property patr_no() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReprintDelDocData.patr_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'patr_no' in table 'GetReprintDelDocData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReprintDelDocData.patr_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isrec_typeNull() As Boolean
            Return Me.IsNull(Me.tableGetReprintDelDocData.rec_typeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrec_typeNull()
            Me(Me.tableGetReprintDelDocData.rec_typeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isticket_noNull() As Boolean
            Return Me.IsNull(Me.tableGetReprintDelDocData.ticket_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setticket_noNull()
            Me(Me.tableGetReprintDelDocData.ticket_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isitem_noNull() As Boolean
            Return Me.IsNull(Me.tableGetReprintDelDocData.item_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setitem_noNull()
            Me(Me.tableGetReprintDelDocData.item_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsquantityNull() As Boolean
            Return Me.IsNull(Me.tableGetReprintDelDocData.quantityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetquantityNull()
            Me(Me.tableGetReprintDelDocData.quantityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstaxNull() As Boolean
            Return Me.IsNull(Me.tableGetReprintDelDocData.taxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettaxNull()
            Me(Me.tableGetReprintDelDocData.taxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstermsNull() As Boolean
            Return Me.IsNull(Me.tableGetReprintDelDocData.termsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettermsNull()
            Me(Me.tableGetReprintDelDocData.termsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspriceschdNull() As Boolean
            Return Me.IsNull(Me.tableGetReprintDelDocData.priceschdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpriceschdNull()
            Me(Me.tableGetReprintDelDocData.priceschdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isunit_priceNull() As Boolean
            Return Me.IsNull(Me.tableGetReprintDelDocData.unit_priceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setunit_priceNull()
            Me(Me.tableGetReprintDelDocData.unit_priceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isovr_descNull() As Boolean
            Return Me.IsNull(Me.tableGetReprintDelDocData.ovr_descColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setovr_descNull()
            Me(Me.tableGetReprintDelDocData.ovr_descColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isminor_noNull() As Boolean
            Return Me.IsNull(Me.tableGetReprintDelDocData.minor_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setminor_noNull()
            Me(Me.tableGetReprintDelDocData.minor_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issuppl_noNull() As Boolean
            Return Me.IsNull(Me.tableGetReprintDelDocData.suppl_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsuppl_noNull()
            Me(Me.tableGetReprintDelDocData.suppl_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isother_noNull() As Boolean
            Return Me.IsNull(Me.tableGetReprintDelDocData.other_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setother_noNull()
            Me(Me.tableGetReprintDelDocData.other_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsreservedNull() As Boolean
            Return Me.IsNull(Me.tableGetReprintDelDocData.reservedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetreservedNull()
            Me(Me.tableGetReprintDelDocData.reservedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdetlortaxNull() As Boolean
            Return Me.IsNull(Me.tableGetReprintDelDocData.detlortaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdetlortaxNull()
            Me(Me.tableGetReprintDelDocData.detlortaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstransmitdNull() As Boolean
            Return Me.IsNull(Me.tableGetReprintDelDocData.transmitdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettransmitdNull()
            Me(Me.tableGetReprintDelDocData.transmitdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispb_keyNull() As Boolean
            Return Me.IsNull(Me.tableGetReprintDelDocData.pb_keyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpb_keyNull()
            Me(Me.tableGetReprintDelDocData.pb_keyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrStatusCodeNull() As Boolean
            Return Me.IsNull(Me.tableGetReprintDelDocData.chrStatusCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrStatusCodeNull()
            Me(Me.tableGetReprintDelDocData.chrStatusCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrCommentNull() As Boolean
            Return Me.IsNull(Me.tableGetReprintDelDocData.chrCommentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrCommentNull()
            Me(Me.tableGetReprintDelDocData.chrCommentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isloc_noNull() As Boolean
            Return Me.IsNull(Me.tableGetReprintDelDocData.loc_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setloc_noNull()
            Me(Me.tableGetReprintDelDocData.loc_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispatr_noNull() As Boolean
            Return Me.IsNull(Me.tableGetReprintDelDocData.patr_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpatr_noNull()
            Me(Me.tableGetReprintDelDocData.patr_noColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    Partial Public Class GetReprintDelDocDataRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetReprintDelDocDataRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetReprintDelDocDataRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetReprintDelDocDataRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetReprintDeliveryDocumentListRow
        Inherits Global.System.Data.DataRow
        
        Private tableGetReprintDeliveryDocumentList As GetReprintDeliveryDocumentListDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetReprintDeliveryDocumentList = CType(Me.Table,GetReprintDeliveryDocumentListDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ticket_no() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReprintDeliveryDocumentList.ticket_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ticket_no' in table 'GetReprintDeliveryDocumentList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReprintDeliveryDocumentList.ticket_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bdate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableGetReprintDeliveryDocumentList.bdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bdate' in table 'GetReprintDeliveryDocumentList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReprintDeliveryDocumentList.bdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TicketDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReprintDeliveryDocumentList.TicketDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TicketDesc' in table 'GetReprintDeliveryDocumentList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReprintDeliveryDocumentList.TicketDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isticket_noNull() As Boolean
            Return Me.IsNull(Me.tableGetReprintDeliveryDocumentList.ticket_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setticket_noNull()
            Me(Me.tableGetReprintDeliveryDocumentList.ticket_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsbdateNull() As Boolean
            Return Me.IsNull(Me.tableGetReprintDeliveryDocumentList.bdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetbdateNull()
            Me(Me.tableGetReprintDeliveryDocumentList.bdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTicketDescNull() As Boolean
            Return Me.IsNull(Me.tableGetReprintDeliveryDocumentList.TicketDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTicketDescNull()
            Me(Me.tableGetReprintDeliveryDocumentList.TicketDescColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    Partial Public Class GetReprintDeliveryDocumentListRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetReprintDeliveryDocumentListRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetReprintDeliveryDocumentListRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetReprintDeliveryDocumentListRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetReprintInvoiceDataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetReprintInvoiceData = CType(Me.Table,GetReprintInvoiceDataDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ticket_no() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReprintInvoiceData.ticket_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ticket_no' in table 'GetReprintInvoiceData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReprintInvoiceData.ticket_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property patr_no() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReprintInvoiceData.patr_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'patr_no' in table 'GetReprintInvoiceData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReprintInvoiceData.patr_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tank_no() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReprintInvoiceData.tank_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tank_no' in table 'GetReprintInvoiceData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReprintInvoiceData.tank_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sdate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableGetReprintInvoiceData.sdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sdate' in table 'GetReprintInvoiceData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReprintInvoiceData.sdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property amount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetReprintInvoiceData.amountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'amount' in table 'GetReprintInvoiceData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReprintInvoiceData.amountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dblSalesTaxRate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetReprintInvoiceData.dblSalesTaxRateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dblSalesTaxRate' in table 'GetReprintInvoiceData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReprintInvoiceData.dblSalesTaxRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isticket_noNull() As Boolean
            Return Me.IsNull(Me.tableGetReprintInvoiceData.ticket_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setticket_noNull()
            Me(Me.tableGetReprintInvoiceData.ticket_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispatr_noNull() As Boolean
            Return Me.IsNull(Me.tableGetReprintInvoiceData.patr_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpatr_noNull()
            Me(Me.tableGetReprintInvoiceData.patr_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istank_noNull() As Boolean
            Return Me.IsNull(Me.tableGetReprintInvoiceData.tank_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settank_noNull()
            Me(Me.tableGetReprintInvoiceData.tank_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssdateNull() As Boolean
            Return Me.IsNull(Me.tableGetReprintInvoiceData.sdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsdateNull()
            Me(Me.tableGetReprintInvoiceData.sdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsamountNull() As Boolean
            Return Me.IsNull(Me.tableGetReprintInvoiceData.amountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetamountNull()
            Me(Me.tableGetReprintInvoiceData.amountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsquantityNull() As Boolean
            Return Me.IsNull(Me.tableGetReprintInvoiceData.quantityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetquantityNull()
            Me(Me.tableGetReprintInvoiceData.quantityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isunit_priceNull() As Boolean
            Return Me.IsNull(Me.tableGetReprintInvoiceData.unit_priceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setunit_priceNull()
            Me(Me.tableGetReprintInvoiceData.unit_priceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsuomNull() As Boolean
            Return Me.IsNull(Me.tableGetReprintInvoiceData.uomColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetuomNull()
            Me(Me.tableGetReprintInvoiceData.uomColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescriptionNull() As Boolean
            Return Me.IsNull(Me.tableGetReprintInvoiceData.descriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescriptionNull()
            Me(Me.tableGetReprintInvoiceData.descriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstankfullNull() As Boolean
            Return Me.IsNull(Me.tableGetReprintInvoiceData.tankfullColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettankfullNull()
            Me(Me.tableGetReprintInvoiceData.tankfullColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isrec_typeNull() As Boolean
            Return Me.IsNull(Me.tableGetReprintInvoiceData.rec_typeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrec_typeNull()
            Me(Me.tableGetReprintInvoiceData.rec_typeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isloc_noNull() As Boolean
            Return Me.IsNull(Me.tableGetReprintInvoiceData.loc_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setloc_noNull()
            Me(Me.tableGetReprintInvoiceData.loc_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispay_typeNull() As Boolean
            Return Me.IsNull(Me.tableGetReprintInvoiceData.pay_typeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpay_typeNull()
            Me(Me.tableGetReprintInvoiceData.pay_typeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdisc_puNull() As Boolean
            Return Me.IsNull(Me.tableGetReprintInvoiceData.disc_puColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdisc_puNull()
            Me(Me.tableGetReprintInvoiceData.disc_puColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isterm_codeNull() As Boolean
            Return Me.IsNull(Me.tableGetReprintInvoiceData.term_codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setterm_codeNull()
            Me(Me.tableGetReprintInvoiceData.term_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issales_acctNull() As Boolean
            Return Me.IsNull(Me.tableGetReprintInvoiceData.sales_acctColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsales_acctNull()
            Me(Me.tableGetReprintInvoiceData.sales_acctColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isitem_noNull() As Boolean
            Return Me.IsNull(Me.tableGetReprintInvoiceData.item_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setitem_noNull()
            Me(Me.tableGetReprintInvoiceData.item_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscard_noNull() As Boolean
            Return Me.IsNull(Me.tableGetReprintInvoiceData.card_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcard_noNull()
            Me(Me.tableGetReprintInvoiceData.card_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdiscdesc1Null() As Boolean
            Return Me.IsNull(Me.tableGetReprintInvoiceData.discdesc1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdiscdesc1Null()
            Me(Me.tableGetReprintInvoiceData.discdesc1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdiscpu1Null() As Boolean
            Return Me.IsNull(Me.tableGetReprintInvoiceData.discpu1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdiscpu1Null()
            Me(Me.tableGetReprintInvoiceData.discpu1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdiscamt1Null() As Boolean
            Return Me.IsNull(Me.tableGetReprintInvoiceData.discamt1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdiscamt1Null()
            Me(Me.tableGetReprintInvoiceData.discamt1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdiscdesc2Null() As Boolean
            Return Me.IsNull(Me.tableGetReprintInvoiceData.discdesc2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdiscdesc2Null()
            Me(Me.tableGetReprintInvoiceData.discdesc2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdiscpu2Null() As Boolean
            Return Me.IsNull(Me.tableGetReprintInvoiceData.discpu2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdiscpu2Null()
            Me(Me.tableGetReprintInvoiceData.discpu2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdiscamt2Null() As Boolean
            Return Me.IsNull(Me.tableGetReprintInvoiceData.discamt2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdiscamt2Null()
            Me(Me.tableGetReprintInvoiceData.discamt2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdiscdesc3Null() As Boolean
            Return Me.IsNull(Me.tableGetReprintInvoiceData.discdesc3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdiscdesc3Null()
            Me(Me.tableGetReprintInvoiceData.discdesc3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdiscpu3Null() As Boolean
            Return Me.IsNull(Me.tableGetReprintInvoiceData.discpu3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdiscpu3Null()
            Me(Me.tableGetReprintInvoiceData.discpu3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdiscamt3Null() As Boolean
            Return Me.IsNull(Me.tableGetReprintInvoiceData.discamt3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdiscamt3Null()
            Me(Me.tableGetReprintInvoiceData.discamt3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdiscavailNull() As Boolean
            Return Me.IsNull(Me.tableGetReprintInvoiceData.discavailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdiscavailNull()
            Me(Me.tableGetReprintInvoiceData.discavailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_locNull() As Boolean
            Return Me.IsNull(Me.tableGetReprintInvoiceData.s_locColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_locNull()
            Me(Me.tableGetReprintInvoiceData.s_locColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_lotNull() As Boolean
            Return Me.IsNull(Me.tableGetReprintInvoiceData.s_lotColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_lotNull()
            Me(Me.tableGetReprintInvoiceData.s_lotColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdetlortaxNull() As Boolean
            Return Me.IsNull(Me.tableGetReprintInvoiceData.detlortaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdetlortaxNull()
            Me(Me.tableGetReprintInvoiceData.detlortaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslegendNull() As Boolean
            Return Me.IsNull(Me.tableGetReprintInvoiceData.legendColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlegendNull()
            Me(Me.tableGetReprintInvoiceData.legendColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istrm_descNull() As Boolean
            Return Me.IsNull(Me.tableGetReprintInvoiceData.trm_descColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settrm_descNull()
            Me(Me.tableGetReprintInvoiceData.trm_descColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsppdappliedNull() As Boolean
            Return Me.IsNull(Me.tableGetReprintInvoiceData.ppdappliedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetppdappliedNull()
            Me(Me.tableGetReprintInvoiceData.ppdappliedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvoidNull() As Boolean
            Return Me.IsNull(Me.tableGetReprintInvoiceData.voidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvoidNull()
            Me(Me.tableGetReprintInvoiceData.voidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstransmitdNull() As Boolean
            Return Me.IsNull(Me.tableGetReprintInvoiceData.transmitdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettransmitdNull()
            Me(Me.tableGetReprintInvoiceData.transmitdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispb_keyNull() As Boolean
            Return Me.IsNull(Me.tableGetReprintInvoiceData.pb_keyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpb_keyNull()
            Me(Me.tableGetReprintInvoiceData.pb_keyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issales_tax_idNull() As Boolean
            Return Me.IsNull(Me.tableGetReprintInvoiceData.sales_tax_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsales_tax_idNull()
            Me(Me.tableGetReprintInvoiceData.sales_tax_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfuel_tax_idNull() As Boolean
            Return Me.IsNull(Me.tableGetReprintInvoiceData.fuel_tax_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfuel_tax_idNull()
            Me(Me.tableGetReprintInvoiceData.fuel_tax_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrStatusCodeNull() As Boolean
            Return Me.IsNull(Me.tableGetReprintInvoiceData.chrStatusCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrStatusCodeNull()
            Me(Me.tableGetReprintInvoiceData.chrStatusCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrCommentNull() As Boolean
            Return Me.IsNull(Me.tableGetReprintInvoiceData.chrCommentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrCommentNull()
            Me(Me.tableGetReprintInvoiceData.chrCommentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrFullTypeNull() As Boolean
            Return Me.IsNull(Me.tableGetReprintInvoiceData.chrFullTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrFullTypeNull()
            Me(Me.tableGetReprintInvoiceData.chrFullTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdblSalesTaxRateNull() As Boolean
            Return Me.IsNull(Me.tableGetReprintInvoiceData.dblSalesTaxRateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdblSalesTaxRateNull()
            Me(Me.tableGetReprintInvoiceData.dblSalesTaxRateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    Partial Public Class GetReprintInvoiceDataRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetReprintInvoiceDataRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetReprintInvoiceDataRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetReprintInvoiceDataRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetReprintInvoiceListRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetReprintInvoiceListRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetReprintInvoiceListRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetReprintInvoiceListRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetReprintReceiptsDataRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetReprintReceiptsDataRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetReprintReceiptsDataRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetReprintReceiptsDataRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetReprintReceiptsListRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetReprintReceiptsListRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetReprintReceiptsListRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetReprintReceiptsListRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetReprintSalesTaxDataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setticket_noNull()
            Me(Me.tableGetReprintSalesTaxData.ticket_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispatr_noNull() As Boolean
            Return Me.IsNull(Me.tableGetReprintSalesTaxData.patr_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpatr_noNull()
            Me(Me.tableGetReprintSalesTaxData.patr_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssdateNull() As Boolean
            Return Me.IsNull(Me.tableGetReprintSalesTaxData.sdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsdateNull()
            Me(Me.tableGetReprintSalesTaxData.sdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsamountNull() As Boolean
            Return Me.IsNull(Me.tableGetReprintSalesTaxData.amountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetamountNull()
            Me(Me.tableGetReprintSalesTaxData.amountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescriptionNull() As Boolean
            Return Me.IsNull(Me.tableGetReprintSalesTaxData.descriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescriptionNull()
            Me(Me.tableGetReprintSalesTaxData.descriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isrec_typeNull() As Boolean
            Return Me.IsNull(Me.tableGetReprintSalesTaxData.rec_typeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrec_typeNull()
            Me(Me.tableGetReprintSalesTaxData.rec_typeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isloc_noNull() As Boolean
            Return Me.IsNull(Me.tableGetReprintSalesTaxData.loc_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setloc_noNull()
            Me(Me.tableGetReprintSalesTaxData.loc_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispay_typeNull() As Boolean
            Return Me.IsNull(Me.tableGetReprintSalesTaxData.pay_typeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpay_typeNull()
            Me(Me.tableGetReprintSalesTaxData.pay_typeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isterm_codeNull() As Boolean
            Return Me.IsNull(Me.tableGetReprintSalesTaxData.term_codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setterm_codeNull()
            Me(Me.tableGetReprintSalesTaxData.term_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isstax_acctNull() As Boolean
            Return Me.IsNull(Me.tableGetReprintSalesTaxData.stax_acctColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setstax_acctNull()
            Me(Me.tableGetReprintSalesTaxData.stax_acctColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isamt_taxedNull() As Boolean
            Return Me.IsNull(Me.tableGetReprintSalesTaxData.amt_taxedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setamt_taxedNull()
            Me(Me.tableGetReprintSalesTaxData.amt_taxedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstransmitdNull() As Boolean
            Return Me.IsNull(Me.tableGetReprintSalesTaxData.transmitdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettransmitdNull()
            Me(Me.tableGetReprintSalesTaxData.transmitdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdblSalesTaxRateNull() As Boolean
            Return Me.IsNull(Me.tableGetReprintSalesTaxData.dblSalesTaxRateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdblSalesTaxRateNull()
            Me(Me.tableGetReprintSalesTaxData.dblSalesTaxRateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdblQuantityNull() As Boolean
            Return Me.IsNull(Me.tableGetReprintSalesTaxData.dblQuantityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdblQuantityNull()
            Me(Me.tableGetReprintSalesTaxData.dblQuantityColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    Partial Public Class GetReprintSalesTaxDataRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetReprintSalesTaxDataRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetReprintSalesTaxDataRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetReprintSalesTaxDataRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetReprintTransfersDataRow
        Inherits Global.System.Data.DataRow
        
        Private tableGetReprintTransfersData As GetReprintTransfersDataDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetReprintTransfersData = CType(Me.Table,GetReprintTransfersDataDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ticket_no() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReprintTransfersData.ticket_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ticket_no' in table 'GetReprintTransfersData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReprintTransfersData.ticket_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property from_loc() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReprintTransfersData.from_locColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'from_loc' in table 'GetReprintTransfersData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReprintTransfersData.from_locColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tdate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableGetReprintTransfersData.tdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tdate' in table 'GetReprintTransfersData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReprintTransfersData.tdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property to_sub_loc() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReprintTransfersData.to_sub_locColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'to_sub_loc' in table 'GetReprintTransfersData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReprintTransfersData.to_sub_locColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isticket_noNull() As Boolean
            Return Me.IsNull(Me.tableGetReprintTransfersData.ticket_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setticket_noNull()
            Me(Me.tableGetReprintTransfersData.ticket_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfrom_locNull() As Boolean
            Return Me.IsNull(Me.tableGetReprintTransfersData.from_locColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfrom_locNull()
            Me(Me.tableGetReprintTransfersData.from_locColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstdateNull() As Boolean
            Return Me.IsNull(Me.tableGetReprintTransfersData.tdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettdateNull()
            Me(Me.tableGetReprintTransfersData.tdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isto_sub_locNull() As Boolean
            Return Me.IsNull(Me.tableGetReprintTransfersData.to_sub_locColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setto_sub_locNull()
            Me(Me.tableGetReprintTransfersData.to_sub_locColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    Partial Public Class GetReprintTransfersDataRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetReprintTransfersDataRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetReprintTransfersDataRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetReprintTransfersDataRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetReprintTransfersListRow
        Inherits Global.System.Data.DataRow
        
        Private tableGetReprintTransfersList As GetReprintTransfersListDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetReprintTransfersList = CType(Me.Table,GetReprintTransfersListDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ticket_no() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReprintTransfersList.ticket_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ticket_no' in table 'GetReprintTransfersList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReprintTransfersList.ticket_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tdate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableGetReprintTransfersList.tdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tdate' in table 'GetReprintTransfersList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReprintTransfersList.tdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TicketDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReprintTransfersList.TicketDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TicketDesc' in table 'GetReprintTransfersList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReprintTransfersList.TicketDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isticket_noNull() As Boolean
            Return Me.IsNull(Me.tableGetReprintTransfersList.ticket_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setticket_noNull()
            Me(Me.tableGetReprintTransfersList.ticket_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstdateNull() As Boolean
            Return Me.IsNull(Me.tableGetReprintTransfersList.tdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettdateNull()
            Me(Me.tableGetReprintTransfersList.tdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTicketDescNull() As Boolean
            Return Me.IsNull(Me.tableGetReprintTransfersList.TicketDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTicketDescNull()
            Me(Me.tableGetReprintTransfersList.TicketDescColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    Partial Public Class GetReprintTransfersListRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetReprintTransfersListRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetReprintTransfersListRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetReprintTransfersListRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class GetReUseFuelTaxesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "GetReUseFuelTaxes"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ticket_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnticket_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property patr_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpatr_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tank_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntank_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsdate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property amountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnamount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property quantityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnquantity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property unit_priceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunit_price
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property uomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property descriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tankfullColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntankfull
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rec_typeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrec_type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property loc_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnloc_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pay_typeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpay_type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property disc_puColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndisc_pu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property term_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnterm_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sales_acctColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsales_acct
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property item_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnitem_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property card_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncard_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property discdesc1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columndiscdesc1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property discpu1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columndiscpu1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property discamt1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columndiscamt1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property discdesc2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columndiscdesc2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property discpu2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columndiscpu2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property discamt2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columndiscamt2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property discdesc3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columndiscdesc3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property discpu3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columndiscpu3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property discamt3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columndiscamt3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property discavailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndiscavail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property s_locColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns_loc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property s_lotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns_lot
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property detlortaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndetlortax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property legendColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlegend
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property trm_descColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntrm_desc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ppdappliedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnppdapplied
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property voidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvoid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property transmitdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntransmitd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pb_keyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpb_key
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sales_tax_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsales_tax_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fuel_tax_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfuel_tax_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chrStatusCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchrStatusCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chrCommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchrComment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chrFullTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchrFullType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dblSalesTaxRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndblSalesTaxRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CustomerNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustomerName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As GetReUseFuelTaxesRow
            Get
                Return CType(Me.Rows(index),GetReUseFuelTaxesRow)
            End Get
        End Property
        
        Public Event GetReUseFuelTaxesRowChanging As GetReUseFuelTaxesRowChangeEventHandler
        
        Public Event GetReUseFuelTaxesRowChanged As GetReUseFuelTaxesRowChangeEventHandler
        
        Public Event GetReUseFuelTaxesRowDeleting As GetReUseFuelTaxesRowChangeEventHandler
        
        Public Event GetReUseFuelTaxesRowDeleted As GetReUseFuelTaxesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddGetReUseFuelTaxesRow(ByVal row As GetReUseFuelTaxesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddGetReUseFuelTaxesRow(ByVal ticket_no As String, ByVal patr_no As String, ByVal tank_no As String, ByVal sdate As Date, ByVal amount As Decimal, ByVal quantity As Decimal, ByVal unit_price As Decimal, ByVal uom As String, ByVal description As String, ByVal tankfull As Decimal, ByVal rec_type As String, ByVal loc_no As String, ByVal pay_type As String, ByVal disc_pu As Decimal, ByVal term_code As String, ByVal sales_acct As String, ByVal item_no As String, ByVal card_no As String, ByVal discdesc1 As String, ByVal discpu1 As Decimal, ByVal discamt1 As Decimal, ByVal discdesc2 As String, ByVal discpu2 As Decimal, ByVal discamt2 As Decimal, ByVal discdesc3 As String, ByVal discpu3 As Decimal, ByVal discamt3 As Decimal, ByVal discavail As Decimal, ByVal s_loc As String, ByVal s_lot As String, ByVal detlortax As String, ByVal legend As String, ByVal trm_desc As String, ByVal ppdapplied As Decimal, ByVal void As Boolean, ByVal transmitd As Boolean, ByVal pb_key As Decimal, ByVal sales_tax_id As String, ByVal fuel_tax_id As String, ByVal chrStatusCode As String, ByVal chrComment As String, ByVal chrFullType As String, ByVal dblSalesTaxRate As Decimal, ByVal CustomerName As String) As GetReUseFuelTaxesRow
            Dim rowGetReUseFuelTaxesRow As GetReUseFuelTaxesRow = CType(Me.NewRow,GetReUseFuelTaxesRow)
            Dim columnValuesArray() As Object = New Object() {ticket_no, patr_no, tank_no, sdate, amount, quantity, unit_price, uom, description, tankfull, rec_type, loc_no, pay_type, disc_pu, term_code, sales_acct, item_no, card_no, discdesc1, discpu1, discamt1, discdesc2, discpu2, discamt2, discdesc3, discpu3, discamt3, discavail, s_loc, s_lot, detlortax, legend, trm_desc, ppdapplied, void, transmitd, pb_key, sales_tax_id, fuel_tax_id, chrStatusCode, chrComment, chrFullType, dblSalesTaxRate, CustomerName}
            rowGetReUseFuelTaxesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGetReUseFuelTaxesRow)
            Return rowGetReUseFuelTaxesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As GetReUseFuelTaxesDataTable = CType(MyBase.Clone,GetReUseFuelTaxesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New GetReUseFuelTaxesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnticket_no = MyBase.Columns("ticket_no")
            Me.columnpatr_no = MyBase.Columns("patr_no")
            Me.columntank_no = MyBase.Columns("tank_no")
            Me.columnsdate = MyBase.Columns("sdate")
            Me.columnamount = MyBase.Columns("amount")
            Me.columnquantity = MyBase.Columns("quantity")
            Me.columnunit_price = MyBase.Columns("unit_price")
            Me.columnuom = MyBase.Columns("uom")
            Me.columndescription = MyBase.Columns("description")
            Me.columntankfull = MyBase.Columns("tankfull")
            Me.columnrec_type = MyBase.Columns("rec_type")
            Me.columnloc_no = MyBase.Columns("loc_no")
            Me.columnpay_type = MyBase.Columns("pay_type")
            Me.columndisc_pu = MyBase.Columns("disc_pu")
            Me.columnterm_code = MyBase.Columns("term_code")
            Me.columnsales_acct = MyBase.Columns("sales_acct")
            Me.columnitem_no = MyBase.Columns("item_no")
            Me.columncard_no = MyBase.Columns("card_no")
            Me.columndiscdesc1 = MyBase.Columns("discdesc1")
            Me.columndiscpu1 = MyBase.Columns("discpu1")
            Me.columndiscamt1 = MyBase.Columns("discamt1")
            Me.columndiscdesc2 = MyBase.Columns("discdesc2")
            Me.columndiscpu2 = MyBase.Columns("discpu2")
            Me.columndiscamt2 = MyBase.Columns("discamt2")
            Me.columndiscdesc3 = MyBase.Columns("discdesc3")
            Me.columndiscpu3 = MyBase.Columns("discpu3")
            Me.columndiscamt3 = MyBase.Columns("discamt3")
            Me.columndiscavail = MyBase.Columns("discavail")
            Me.columns_loc = MyBase.Columns("s_loc")
            Me.columns_lot = MyBase.Columns("s_lot")
            Me.columndetlortax = MyBase.Columns("detlortax")
            Me.columnlegend = MyBase.Columns("legend")
            Me.columntrm_desc = MyBase.Columns("trm_desc")
            Me.columnppdapplied = MyBase.Columns("ppdapplied")
            Me.columnvoid = MyBase.Columns("void")
            Me.columntransmitd = MyBase.Columns("transmitd")
            Me.columnpb_key = MyBase.Columns("pb_key")
            Me.columnsales_tax_id = MyBase.Columns("sales_tax_id")
            Me.columnfuel_tax_id = MyBase.Columns("fuel_tax_id")
            Me.columnchrStatusCode = MyBase.Columns("chrStatusCode")
            Me.columnchrComment = MyBase.Columns("chrComment")
            Me.columnchrFullType = MyBase.Columns("chrFullType")
            Me.columndblSalesTaxRate = MyBase.Columns("dblSalesTaxRate")
            Me.columnCustomerName = MyBase.Columns("CustomerName")
        End Sub
    End Class
    
    Partial Public Class GetReUseFuelTaxesRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetReUseFuelTaxes = CType(Me.Table,GetReUseFuelTaxesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ticket_no() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReUseFuelTaxes.ticket_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ticket_no' in table 'GetReUseFuelTaxes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReUseFuelTaxes.ticket_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property patr_no() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReUseFuelTaxes.patr_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'patr_no' in table 'GetReUseFuelTaxes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReUseFuelTaxes.patr_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tank_no() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReUseFuelTaxes.tank_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tank_no' in table 'GetReUseFuelTaxes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReUseFuelTaxes.tank_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sdate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableGetReUseFuelTaxes.sdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sdate' in table 'GetReUseFuelTaxes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReUseFuelTaxes.sdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property amount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetReUseFuelTaxes.amountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'amount' in table 'GetReUseFuelTaxes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReUseFuelTaxes.amountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property quantity() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetReUseFuelTaxes.quantityColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'quantity' in table 'GetReUseFuelTaxes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReUseFuelTaxes.quantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property unit_price() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetReUseFuelTaxes.unit_priceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'unit_price' in table 'GetReUseFuelTaxes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReUseFuelTaxes.unit_priceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property uom() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReUseFuelTaxes.uomColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'uom' in table 'GetReUseFuelTaxes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReUseFuelTaxes.uomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property description() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReUseFuelTaxes.descriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'description' in table 'GetReUseFuelTaxes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReUseFuelTaxes.descriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tankfull() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetReUseFuelTaxes.tankfullColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tankfull' in table 'GetReUseFuelTaxes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReUseFuelTaxes.tankfullColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rec_type() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReUseFuelTaxes.rec_typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rec_type' in table 'GetReUseFuelTaxes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReUseFuelTaxes.rec_typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetamountNull()
            Me(Me.tableGetReUseFuelTaxes.amountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsquantityNull() As Boolean
            Return Me.IsNull(Me.tableGetReUseFuelTaxes.quantityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetquantityNull()
            Me(Me.tableGetReUseFuelTaxes.quantityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isunit_priceNull() As Boolean
            Return Me.IsNull(Me.tableGetReUseFuelTaxes.unit_priceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setunit_priceNull()
            Me(Me.tableGetReUseFuelTaxes.unit_priceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsuomNull() As Boolean
            Return Me.IsNull(Me.tableGetReUseFuelTaxes.uomColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetuomNull()
            Me(Me.tableGetReUseFuelTaxes.uomColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescriptionNull() As Boolean
            Return Me.IsNull(Me.tableGetReUseFuelTaxes.descriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescriptionNull()
            Me(Me.tableGetReUseFuelTaxes.descriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstankfullNull() As Boolean
            Return Me.IsNull(Me.tableGetReUseFuelTaxes.tankfullColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettankfullNull()
            Me(Me.tableGetReUseFuelTaxes.tankfullColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isrec_typeNull() As Boolean
            Return Me.IsNull(Me.tableGetReUseFuelTaxes.rec_typeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrec_typeNull()
            Me(Me.tableGetReUseFuelTaxes.rec_typeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isloc_noNull() As Boolean
            Return Me.IsNull(Me.tableGetReUseFuelTaxes.loc_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setloc_noNull()
            Me(Me.tableGetReUseFuelTaxes.loc_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispay_typeNull() As Boolean
            Return Me.IsNull(Me.tableGetReUseFuelTaxes.pay_typeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpay_typeNull()
            Me(Me.tableGetReUseFuelTaxes.pay_typeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdisc_puNull() As Boolean
            Return Me.IsNull(Me.tableGetReUseFuelTaxes.disc_puColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdisc_puNull()
            Me(Me.tableGetReUseFuelTaxes.disc_puColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isterm_codeNull() As Boolean
            Return Me.IsNull(Me.tableGetReUseFuelTaxes.term_codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setterm_codeNull()
            Me(Me.tableGetReUseFuelTaxes.term_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issales_acctNull() As Boolean
            Return Me.IsNull(Me.tableGetReUseFuelTaxes.sales_acctColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsales_acctNull()
            Me(Me.tableGetReUseFuelTaxes.sales_acctColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isitem_noNull() As Boolean
            Return Me.IsNull(Me.tableGetReUseFuelTaxes.item_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setitem_noNull()
            Me(Me.tableGetReUseFuelTaxes.item_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscard_noNull() As Boolean
            Return Me.IsNull(Me.tableGetReUseFuelTaxes.card_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcard_noNull()
            Me(Me.tableGetReUseFuelTaxes.card_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdiscdesc1Null() As Boolean
            Return Me.IsNull(Me.tableGetReUseFuelTaxes.discdesc1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdiscdesc1Null()
            Me(Me.tableGetReUseFuelTaxes.discdesc1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdiscpu1Null() As Boolean
            Return Me.IsNull(Me.tableGetReUseFuelTaxes.discpu1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdiscpu1Null()
            Me(Me.tableGetReUseFuelTaxes.discpu1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdiscamt1Null() As Boolean
            Return Me.IsNull(Me.tableGetReUseFuelTaxes.discamt1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdiscamt1Null()
            Me(Me.tableGetReUseFuelTaxes.discamt1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdiscdesc2Null() As Boolean
            Return Me.IsNull(Me.tableGetReUseFuelTaxes.discdesc2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdiscdesc2Null()
            Me(Me.tableGetReUseFuelTaxes.discdesc2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdiscpu2Null() As Boolean
            Return Me.IsNull(Me.tableGetReUseFuelTaxes.discpu2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdiscpu2Null()
            Me(Me.tableGetReUseFuelTaxes.discpu2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdiscamt2Null() As Boolean
            Return Me.IsNull(Me.tableGetReUseFuelTaxes.discamt2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdiscamt2Null()
            Me(Me.tableGetReUseFuelTaxes.discamt2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdiscdesc3Null() As Boolean
            Return Me.IsNull(Me.tableGetReUseFuelTaxes.discdesc3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdiscdesc3Null()
            Me(Me.tableGetReUseFuelTaxes.discdesc3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdiscpu3Null() As Boolean
            Return Me.IsNull(Me.tableGetReUseFuelTaxes.discpu3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdiscpu3Null()
            Me(Me.tableGetReUseFuelTaxes.discpu3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdiscamt3Null() As Boolean
            Return Me.IsNull(Me.tableGetReUseFuelTaxes.discamt3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdiscamt3Null()
            Me(Me.tableGetReUseFuelTaxes.discamt3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdiscavailNull() As Boolean
            Return Me.IsNull(Me.tableGetReUseFuelTaxes.discavailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdiscavailNull()
            Me(Me.tableGetReUseFuelTaxes.discavailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_locNull() As Boolean
            Return Me.IsNull(Me.tableGetReUseFuelTaxes.s_locColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_locNull()
            Me(Me.tableGetReUseFuelTaxes.s_locColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_lotNull() As Boolean
            Return Me.IsNull(Me.tableGetReUseFuelTaxes.s_lotColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_lotNull()
            Me(Me.tableGetReUseFuelTaxes.s_lotColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdetlortaxNull() As Boolean
            Return Me.IsNull(Me.tableGetReUseFuelTaxes.detlortaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdetlortaxNull()
            Me(Me.tableGetReUseFuelTaxes.detlortaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslegendNull() As Boolean
            Return Me.IsNull(Me.tableGetReUseFuelTaxes.legendColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlegendNull()
            Me(Me.tableGetReUseFuelTaxes.legendColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istrm_descNull() As Boolean
            Return Me.IsNull(Me.tableGetReUseFuelTaxes.trm_descColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settrm_descNull()
            Me(Me.tableGetReUseFuelTaxes.trm_descColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsppdappliedNull() As Boolean
            Return Me.IsNull(Me.tableGetReUseFuelTaxes.ppdappliedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetppdappliedNull()
            Me(Me.tableGetReUseFuelTaxes.ppdappliedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvoidNull() As Boolean
            Return Me.IsNull(Me.tableGetReUseFuelTaxes.voidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvoidNull()
            Me(Me.tableGetReUseFuelTaxes.voidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstransmitdNull() As Boolean
            Return Me.IsNull(Me.tableGetReUseFuelTaxes.transmitdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettransmitdNull()
            Me(Me.tableGetReUseFuelTaxes.transmitdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispb_keyNull() As Boolean
            Return Me.IsNull(Me.tableGetReUseFuelTaxes.pb_keyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpb_keyNull()
            Me(Me.tableGetReUseFuelTaxes.pb_keyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issales_tax_idNull() As Boolean
            Return Me.IsNull(Me.tableGetReUseFuelTaxes.sales_tax_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsales_tax_idNull()
            Me(Me.tableGetReUseFuelTaxes.sales_tax_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfuel_tax_idNull() As Boolean
            Return Me.IsNull(Me.tableGetReUseFuelTaxes.fuel_tax_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfuel_tax_idNull()
            Me(Me.tableGetReUseFuelTaxes.fuel_tax_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrStatusCodeNull() As Boolean
            Return Me.IsNull(Me.tableGetReUseFuelTaxes.chrStatusCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrStatusCodeNull()
            Me(Me.tableGetReUseFuelTaxes.chrStatusCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrCommentNull() As Boolean
            Return Me.IsNull(Me.tableGetReUseFuelTaxes.chrCommentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrCommentNull()
            Me(Me.tableGetReUseFuelTaxes.chrCommentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrFullTypeNull() As Boolean
            Return Me.IsNull(Me.tableGetReUseFuelTaxes.chrFullTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrFullTypeNull()
            Me(Me.tableGetReUseFuelTaxes.chrFullTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdblSalesTaxRateNull() As Boolean
            Return Me.IsNull(Me.tableGetReUseFuelTaxes.dblSalesTaxRateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdblSalesTaxRateNull()
            Me(Me.tableGetReUseFuelTaxes.dblSalesTaxRateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustomerNameNull() As Boolean
            Return Me.IsNull(Me.tableGetReUseFuelTaxes.CustomerNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustomerNameNull()
            Me(Me.tableGetReUseFuelTaxes.CustomerNameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    Partial Public Class GetReUseFuelTaxesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetReUseFuelTaxesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetReUseFuelTaxesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetReUseFuelTaxesRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetRouteSelectListRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetRouteSelectList = CType(Me.Table,GetRouteSelectListDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property customer() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetRouteSelectList.customerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'customer' in table 'GetRouteSelectList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetRouteSelectList.customerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_id() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetRouteSelectList.cust_idColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_id' in table 'GetRouteSelectList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetRouteSelectList.cust_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property patr_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetRouteSelectList.patr_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'patr_name' in table 'GetRouteSelectList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetRouteSelectList.patr_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dmpat() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetRouteSelectList.dmpatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dmpat' in table 'GetRouteSelectList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetRouteSelectList.dmpatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rmrte() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetRouteSelectList.rmrteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rmrte' in table 'GetRouteSelectList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetRouteSelectList.rmrteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dmrtsq() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetRouteSelectList.dmrtsqColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dmrtsq' in table 'GetRouteSelectList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetRouteSelectList.dmrtsqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lname() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetRouteSelectList.lnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lname' in table 'GetRouteSelectList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetRouteSelectList.lnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fname() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetRouteSelectList.fnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fname' in table 'GetRouteSelectList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetRouteSelectList.fnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscustomerNull() As Boolean
            Return Me.IsNull(Me.tableGetRouteSelectList.customerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcustomerNull()
            Me(Me.tableGetRouteSelectList.customerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_idNull() As Boolean
            Return Me.IsNull(Me.tableGetRouteSelectList.cust_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_idNull()
            Me(Me.tableGetRouteSelectList.cust_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispatr_nameNull() As Boolean
            Return Me.IsNull(Me.tableGetRouteSelectList.patr_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpatr_nameNull()
            Me(Me.tableGetRouteSelectList.patr_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdmpatNull() As Boolean
            Return Me.IsNull(Me.tableGetRouteSelectList.dmpatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdmpatNull()
            Me(Me.tableGetRouteSelectList.dmpatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrmrteNull() As Boolean
            Return Me.IsNull(Me.tableGetRouteSelectList.rmrteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrmrteNull()
            Me(Me.tableGetRouteSelectList.rmrteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdmrtsqNull() As Boolean
            Return Me.IsNull(Me.tableGetRouteSelectList.dmrtsqColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdmrtsqNull()
            Me(Me.tableGetRouteSelectList.dmrtsqColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslnameNull() As Boolean
            Return Me.IsNull(Me.tableGetRouteSelectList.lnameColumn)
        End Function
    End Class
    
    Partial Public Class GetRouteSelectListRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetRouteSelectListRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetRouteSelectListRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetRouteSelectListRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetRoutesLocationsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetRoutesLocationsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetRoutesLocationsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetRoutesLocationsRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetRouteViewRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetRouteViewRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetRouteViewRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetRouteViewRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetRouteViewDSRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetRouteViewDSRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetRouteViewDSRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetRouteViewDSRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetRouteViewNoDSRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetRouteViewNoDSRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetRouteViewNoDSRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetRouteViewNoDSRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetSaleItemExclusionRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetSaleItemExclusionRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetSaleItemExclusionRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetSaleItemExclusionRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetSalesJournalGalPrintDetailRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsintKeyNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalGalPrintDetail.intKeyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetintKeyNull()
            Me(Me.tableGetSalesJournalGalPrintDetail.intKeyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCoopNameNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalGalPrintDetail.CoopNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCoopNameNull()
            Me(Me.tableGetSalesJournalGalPrintDetail.CoopNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCoopAddr1Null() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalGalPrintDetail.CoopAddr1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCoopAddr1Null()
            Me(Me.tableGetSalesJournalGalPrintDetail.CoopAddr1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCoopAddr2Null() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalGalPrintDetail.CoopAddr2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCoopAddr2Null()
            Me(Me.tableGetSalesJournalGalPrintDetail.CoopAddr2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBillingDateNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalGalPrintDetail.BillingDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBillingDateNull()
            Me(Me.tableGetSalesJournalGalPrintDetail.BillingDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBillingTimeNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalGalPrintDetail.BillingTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBillingTimeNull()
            Me(Me.tableGetSalesJournalGalPrintDetail.BillingTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDriverNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalGalPrintDetail.DriverColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDriverNull()
            Me(Me.tableGetSalesJournalGalPrintDetail.DriverColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDetailLineNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalGalPrintDetail.DetailLineColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDetailLineNull()
            Me(Me.tableGetSalesJournalGalPrintDetail.DetailLineColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBalYesterdayNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalGalPrintDetail.BalYesterdayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBalYesterdayNull()
            Me(Me.tableGetSalesJournalGalPrintDetail.BalYesterdayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalReturnedNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalGalPrintDetail.TotalReturnedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalReturnedNull()
            Me(Me.tableGetSalesJournalGalPrintDetail.TotalReturnedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalSalesNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalGalPrintDetail.TotalSalesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalSalesNull()
            Me(Me.tableGetSalesJournalGalPrintDetail.TotalSalesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalTransfersNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalGalPrintDetail.TotalTransfersColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalTransfersNull()
            Me(Me.tableGetSalesJournalGalPrintDetail.TotalTransfersColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalAccountForNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalGalPrintDetail.TotalAccountForColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalAccountForNull()
            Me(Me.tableGetSalesJournalGalPrintDetail.TotalAccountForColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAmountLoadedNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalGalPrintDetail.AmountLoadedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAmountLoadedNull()
            Me(Me.tableGetSalesJournalGalPrintDetail.AmountLoadedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBalEndOfDayNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalGalPrintDetail.BalEndOfDayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBalEndOfDayNull()
            Me(Me.tableGetSalesJournalGalPrintDetail.BalEndOfDayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActualInventoryNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalGalPrintDetail.ActualInventoryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActualInventoryNull()
            Me(Me.tableGetSalesJournalGalPrintDetail.ActualInventoryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOverShortNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalGalPrintDetail.OverShortColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOverShortNull()
            Me(Me.tableGetSalesJournalGalPrintDetail.OverShortColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    Partial Public Class GetSalesJournalGalPrintDetailRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetSalesJournalGalPrintDetailRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetSalesJournalGalPrintDetailRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetSalesJournalGalPrintDetailRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetSalesJournalGalPrintRebuildRow
        Inherits Global.System.Data.DataRow
        
        Private tableGetSalesJournalGalPrintRebuild As GetSalesJournalGalPrintRebuildDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetSalesJournalGalPrintRebuild = CType(Me.Table,GetSalesJournalGalPrintRebuildDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property intKey() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalGalPrintRebuild.intKeyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'intKey' in table 'GetSalesJournalGalPrintRebuild' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalGalPrintRebuild.intKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CoopName() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalGalPrintRebuild.CoopNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CoopName' in table 'GetSalesJournalGalPrintRebuild' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalGalPrintRebuild.CoopNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CoopAddr1() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalGalPrintRebuild.CoopAddr1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CoopAddr1' in table 'GetSalesJournalGalPrintRebuild' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalGalPrintRebuild.CoopAddr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CoopAddr2() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalGalPrintRebuild.CoopAddr2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CoopAddr2' in table 'GetSalesJournalGalPrintRebuild' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalGalPrintRebuild.CoopAddr2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BillingDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalGalPrintRebuild.BillingDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillingDate' in table 'GetSalesJournalGalPrintRebuild' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalGalPrintRebuild.BillingDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BillingTime() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalGalPrintRebuild.BillingTimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillingTime' in table 'GetSalesJournalGalPrintRebuild' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalGalPrintRebuild.BillingTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Driver() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalGalPrintRebuild.DriverColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Driver' in table 'GetSalesJournalGalPrintRebuild' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalGalPrintRebuild.DriverColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DetailLine() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalGalPrintRebuild.DetailLineColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DetailLine' in table 'GetSalesJournalGalPrintRebuild' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalGalPrintRebuild.DetailLineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BalYesterday() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalGalPrintRebuild.BalYesterdayColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BalYesterday' in table 'GetSalesJournalGalPrintRebuild' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalGalPrintRebuild.BalYesterdayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalReturned() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalGalPrintRebuild.TotalReturnedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalReturned' in table 'GetSalesJournalGalPrintRebuild' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalGalPrintRebuild.TotalReturnedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalSales() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalGalPrintRebuild.TotalSalesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalSales' in table 'GetSalesJournalGalPrintRebuild' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalGalPrintRebuild.TotalSalesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalTransfers() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalGalPrintRebuild.TotalTransfersColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalTransfers' in table 'GetSalesJournalGalPrintRebuild' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalGalPrintRebuild.TotalTransfersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalAccountFor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalGalPrintRebuild.TotalAccountForColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalAccountFor' in table 'GetSalesJournalGalPrintRebuild' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalGalPrintRebuild.TotalAccountForColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AmountLoaded() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalGalPrintRebuild.AmountLoadedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AmountLoaded' in table 'GetSalesJournalGalPrintRebuild' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalGalPrintRebuild.AmountLoadedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BalEndOfDay() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalGalPrintRebuild.BalEndOfDayColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BalEndOfDay' in table 'GetSalesJournalGalPrintRebuild' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalGalPrintRebuild.BalEndOfDayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActualInventory() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalGalPrintRebuild.ActualInventoryColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActualInventory' in table 'GetSalesJournalGalPrintRebuild' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalGalPrintRebuild.ActualInventoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OverShort() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalGalPrintRebuild.OverShortColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OverShort' in table 'GetSalesJournalGalPrintRebuild' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalGalPrintRebuild.OverShortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsintKeyNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalGalPrintRebuild.intKeyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetintKeyNull()
            Me(Me.tableGetSalesJournalGalPrintRebuild.intKeyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCoopNameNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalGalPrintRebuild.CoopNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCoopNameNull()
            Me(Me.tableGetSalesJournalGalPrintRebuild.CoopNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCoopAddr1Null() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalGalPrintRebuild.CoopAddr1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCoopAddr1Null()
            Me(Me.tableGetSalesJournalGalPrintRebuild.CoopAddr1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCoopAddr2Null() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalGalPrintRebuild.CoopAddr2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCoopAddr2Null()
            Me(Me.tableGetSalesJournalGalPrintRebuild.CoopAddr2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBillingDateNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalGalPrintRebuild.BillingDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBillingDateNull()
            Me(Me.tableGetSalesJournalGalPrintRebuild.BillingDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBillingTimeNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalGalPrintRebuild.BillingTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBillingTimeNull()
            Me(Me.tableGetSalesJournalGalPrintRebuild.BillingTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDriverNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalGalPrintRebuild.DriverColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDriverNull()
            Me(Me.tableGetSalesJournalGalPrintRebuild.DriverColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDetailLineNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalGalPrintRebuild.DetailLineColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDetailLineNull()
            Me(Me.tableGetSalesJournalGalPrintRebuild.DetailLineColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBalYesterdayNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalGalPrintRebuild.BalYesterdayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBalYesterdayNull()
            Me(Me.tableGetSalesJournalGalPrintRebuild.BalYesterdayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalReturnedNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalGalPrintRebuild.TotalReturnedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalReturnedNull()
            Me(Me.tableGetSalesJournalGalPrintRebuild.TotalReturnedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalSalesNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalGalPrintRebuild.TotalSalesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalSalesNull()
            Me(Me.tableGetSalesJournalGalPrintRebuild.TotalSalesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalTransfersNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalGalPrintRebuild.TotalTransfersColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalTransfersNull()
            Me(Me.tableGetSalesJournalGalPrintRebuild.TotalTransfersColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalAccountForNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalGalPrintRebuild.TotalAccountForColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalAccountForNull()
            Me(Me.tableGetSalesJournalGalPrintRebuild.TotalAccountForColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAmountLoadedNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalGalPrintRebuild.AmountLoadedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAmountLoadedNull()
            Me(Me.tableGetSalesJournalGalPrintRebuild.AmountLoadedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBalEndOfDayNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalGalPrintRebuild.BalEndOfDayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBalEndOfDayNull()
            Me(Me.tableGetSalesJournalGalPrintRebuild.BalEndOfDayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActualInventoryNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalGalPrintRebuild.ActualInventoryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActualInventoryNull()
            Me(Me.tableGetSalesJournalGalPrintRebuild.ActualInventoryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOverShortNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalGalPrintRebuild.OverShortColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOverShortNull()
            Me(Me.tableGetSalesJournalGalPrintRebuild.OverShortColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    Partial Public Class GetSalesJournalGalPrintRebuildRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetSalesJournalGalPrintRebuildRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetSalesJournalGalPrintRebuildRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetSalesJournalGalPrintRebuildRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetSalesJournalInventoryRow
        Inherits Global.System.Data.DataRow
        
        Private tableGetSalesJournalInventory As GetSalesJournalInventoryDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetSalesJournalInventory = CType(Me.Table,GetSalesJournalInventoryDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property item_no() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalInventory.item_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'item_no' in table 'GetSalesJournalInventory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalInventory.item_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property indesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalInventory.indescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'indesc' in table 'GetSalesJournalInventory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalInventory.indescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property open_inv() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalInventory.open_invColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'open_inv' in table 'GetSalesJournalInventory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalInventory.open_invColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property clos_inv() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalInventory.clos_invColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'clos_inv' in table 'GetSalesJournalInventory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalInventory.clos_invColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property actualinv() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalInventory.actualinvColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'actualinv' in table 'GetSalesJournalInventory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalInventory.actualinvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property daily_lg() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalInventory.daily_lgColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'daily_lg' in table 'GetSalesJournalInventory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalInventory.daily_lgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property beg_inv() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalInventory.beg_invColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'beg_inv' in table 'GetSalesJournalInventory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalInventory.beg_invColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property loaded() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalInventory.loadedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'loaded' in table 'GetSalesJournalInventory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalInventory.loadedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property returned() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalInventory.returnedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'returned' in table 'GetSalesJournalInventory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalInventory.returnedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property end_inv() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalInventory.end_invColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'end_inv' in table 'GetSalesJournalInventory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalInventory.end_invColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isitem_noNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalInventory.item_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setitem_noNull()
            Me(Me.tableGetSalesJournalInventory.item_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsindescNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalInventory.indescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetindescNull()
            Me(Me.tableGetSalesJournalInventory.indescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isopen_invNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalInventory.open_invColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setopen_invNull()
            Me(Me.tableGetSalesJournalInventory.open_invColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclos_invNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalInventory.clos_invColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclos_invNull()
            Me(Me.tableGetSalesJournalInventory.clos_invColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsactualinvNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalInventory.actualinvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetactualinvNull()
            Me(Me.tableGetSalesJournalInventory.actualinvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdaily_lgNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalInventory.daily_lgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdaily_lgNull()
            Me(Me.tableGetSalesJournalInventory.daily_lgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbeg_invNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalInventory.beg_invColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbeg_invNull()
            Me(Me.tableGetSalesJournalInventory.beg_invColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsloadedNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalInventory.loadedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetloadedNull()
            Me(Me.tableGetSalesJournalInventory.loadedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsreturnedNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalInventory.returnedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetreturnedNull()
            Me(Me.tableGetSalesJournalInventory.returnedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isend_invNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalInventory.end_invColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setend_invNull()
            Me(Me.tableGetSalesJournalInventory.end_invColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    Partial Public Class GetSalesJournalInventoryRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetSalesJournalInventoryRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetSalesJournalInventoryRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetSalesJournalInventoryRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetSalesJournalReceiptPrintDetailRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetSalesJournalReceiptPrintDetail = CType(Me.Table,GetSalesJournalReceiptPrintDetailDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property intKey() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalReceiptPrintDetail.intKeyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'intKey' in table 'GetSalesJournalReceiptPrintDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalReceiptPrintDetail.intKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CoopName() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalReceiptPrintDetail.CoopNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CoopName' in table 'GetSalesJournalReceiptPrintDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalReceiptPrintDetail.CoopNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CoopAddr1() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalReceiptPrintDetail.CoopAddr1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CoopAddr1' in table 'GetSalesJournalReceiptPrintDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalReceiptPrintDetail.CoopAddr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CoopAddr2() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalReceiptPrintDetail.CoopAddr2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CoopAddr2' in table 'GetSalesJournalReceiptPrintDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalReceiptPrintDetail.CoopAddr2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BillingDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalReceiptPrintDetail.BillingDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillingDate' in table 'GetSalesJournalReceiptPrintDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalReceiptPrintDetail.BillingDateColumn) = value
            End Set
        End Property
    End Class
    
    Partial Public Class GetSalesJournalReceiptPrintDetailRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetSalesJournalReceiptPrintDetailRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetSalesJournalReceiptPrintDetailRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetSalesJournalReceiptPrintDetailRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetSalesJournalReceiptPrintRebuildRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetSalesJournalReceiptPrintRebuildRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetSalesJournalReceiptPrintRebuildRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetSalesJournalReceiptPrintRebuildRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetSalesJournalRemittancePrintDetailRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalReturned() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalRemittancePrintDetail.TotalReturnedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalReturned' in table 'GetSalesJournalRemittancePrintDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalRemittancePrintDetail.TotalReturnedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalSales() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalRemittancePrintDetail.TotalSalesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalSales' in table 'GetSalesJournalRemittancePrintDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalRemittancePrintDetail.TotalSalesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalTransfers() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalRemittancePrintDetail.TotalTransfersColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalTransfers' in table 'GetSalesJournalRemittancePrintDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalRemittancePrintDetail.TotalTransfersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalAccountFor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalRemittancePrintDetail.TotalAccountForColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalAccountFor' in table 'GetSalesJournalRemittancePrintDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalRemittancePrintDetail.TotalAccountForColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AmountLoaded() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalRemittancePrintDetail.AmountLoadedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AmountLoaded' in table 'GetSalesJournalRemittancePrintDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalRemittancePrintDetail.AmountLoadedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BalEndOfDay() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalRemittancePrintDetail.BalEndOfDayColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BalEndOfDay' in table 'GetSalesJournalRemittancePrintDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalRemittancePrintDetail.BalEndOfDayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActualInventory() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalRemittancePrintDetail.ActualInventoryColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActualInventory' in table 'GetSalesJournalRemittancePrintDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalRemittancePrintDetail.ActualInventoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OverShort() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalRemittancePrintDetail.OverShortColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OverShort' in table 'GetSalesJournalRemittancePrintDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalRemittancePrintDetail.OverShortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsintKeyNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalRemittancePrintDetail.intKeyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetintKeyNull()
            Me(Me.tableGetSalesJournalRemittancePrintDetail.intKeyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCoopNameNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalRemittancePrintDetail.CoopNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCoopNameNull()
            Me(Me.tableGetSalesJournalRemittancePrintDetail.CoopNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCoopAddr1Null() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalRemittancePrintDetail.CoopAddr1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCoopAddr1Null()
            Me(Me.tableGetSalesJournalRemittancePrintDetail.CoopAddr1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCoopAddr2Null() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalRemittancePrintDetail.CoopAddr2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCoopAddr2Null()
            Me(Me.tableGetSalesJournalRemittancePrintDetail.CoopAddr2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBillingDateNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalRemittancePrintDetail.BillingDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBillingDateNull()
            Me(Me.tableGetSalesJournalRemittancePrintDetail.BillingDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBillingTimeNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalRemittancePrintDetail.BillingTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBillingTimeNull()
            Me(Me.tableGetSalesJournalRemittancePrintDetail.BillingTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDriverNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalRemittancePrintDetail.DriverColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDriverNull()
            Me(Me.tableGetSalesJournalRemittancePrintDetail.DriverColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDetailLineNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalRemittancePrintDetail.DetailLineColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDetailLineNull()
            Me(Me.tableGetSalesJournalRemittancePrintDetail.DetailLineColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBalYesterdayNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalRemittancePrintDetail.BalYesterdayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBalYesterdayNull()
            Me(Me.tableGetSalesJournalRemittancePrintDetail.BalYesterdayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalReturnedNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalRemittancePrintDetail.TotalReturnedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalReturnedNull()
            Me(Me.tableGetSalesJournalRemittancePrintDetail.TotalReturnedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalSalesNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalRemittancePrintDetail.TotalSalesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalSalesNull()
            Me(Me.tableGetSalesJournalRemittancePrintDetail.TotalSalesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalTransfersNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalRemittancePrintDetail.TotalTransfersColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalTransfersNull()
            Me(Me.tableGetSalesJournalRemittancePrintDetail.TotalTransfersColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalAccountForNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalRemittancePrintDetail.TotalAccountForColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalAccountForNull()
            Me(Me.tableGetSalesJournalRemittancePrintDetail.TotalAccountForColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAmountLoadedNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalRemittancePrintDetail.AmountLoadedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAmountLoadedNull()
            Me(Me.tableGetSalesJournalRemittancePrintDetail.AmountLoadedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBalEndOfDayNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalRemittancePrintDetail.BalEndOfDayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBalEndOfDayNull()
            Me(Me.tableGetSalesJournalRemittancePrintDetail.BalEndOfDayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActualInventoryNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalRemittancePrintDetail.ActualInventoryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActualInventoryNull()
            Me(Me.tableGetSalesJournalRemittancePrintDetail.ActualInventoryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOverShortNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalRemittancePrintDetail.OverShortColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOverShortNull()
            Me(Me.tableGetSalesJournalRemittancePrintDetail.OverShortColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    Partial Public Class GetSalesJournalRemittancePrintDetailRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetSalesJournalRemittancePrintDetailRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetSalesJournalRemittancePrintDetailRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetSalesJournalRemittancePrintDetailRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetSalesJournalSalesRow
        Inherits Global.System.Data.DataRow
        
        Private tableGetSalesJournalSales As GetSalesJournalSalesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetSalesJournalSales = CType(Me.Table,GetSalesJournalSalesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property item_no() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalSales.item_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'item_no' in table 'GetSalesJournalSales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalSales.item_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property quantity() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalSales.quantityColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'quantity' in table 'GetSalesJournalSales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalSales.quantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isitem_noNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalSales.item_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setitem_noNull()
            Me(Me.tableGetSalesJournalSales.item_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsquantityNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalSales.quantityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetquantityNull()
            Me(Me.tableGetSalesJournalSales.quantityColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    Partial Public Class GetSalesJournalSalesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetSalesJournalSalesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetSalesJournalSalesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetSalesJournalSalesRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetSalesJournalSalesPrintDetailRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetSalesJournalSalesPrintDetailRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetSalesJournalSalesPrintDetailRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetSalesJournalSalesPrintDetailRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetSalesJournalSalesPrintRebuildRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OverShort() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalSalesPrintRebuild.OverShortColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OverShort' in table 'GetSalesJournalSalesPrintRebuild' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalSalesPrintRebuild.OverShortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsintKeyNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalSalesPrintRebuild.intKeyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetintKeyNull()
            Me(Me.tableGetSalesJournalSalesPrintRebuild.intKeyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCoopNameNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalSalesPrintRebuild.CoopNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCoopNameNull()
            Me(Me.tableGetSalesJournalSalesPrintRebuild.CoopNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCoopAddr1Null() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalSalesPrintRebuild.CoopAddr1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCoopAddr1Null()
            Me(Me.tableGetSalesJournalSalesPrintRebuild.CoopAddr1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCoopAddr2Null() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalSalesPrintRebuild.CoopAddr2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCoopAddr2Null()
            Me(Me.tableGetSalesJournalSalesPrintRebuild.CoopAddr2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBillingDateNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalSalesPrintRebuild.BillingDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBillingDateNull()
            Me(Me.tableGetSalesJournalSalesPrintRebuild.BillingDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBillingTimeNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalSalesPrintRebuild.BillingTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBillingTimeNull()
            Me(Me.tableGetSalesJournalSalesPrintRebuild.BillingTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDriverNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalSalesPrintRebuild.DriverColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDriverNull()
            Me(Me.tableGetSalesJournalSalesPrintRebuild.DriverColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDetailLineNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalSalesPrintRebuild.DetailLineColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDetailLineNull()
            Me(Me.tableGetSalesJournalSalesPrintRebuild.DetailLineColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBalYesterdayNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalSalesPrintRebuild.BalYesterdayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBalYesterdayNull()
            Me(Me.tableGetSalesJournalSalesPrintRebuild.BalYesterdayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalReturnedNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalSalesPrintRebuild.TotalReturnedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalReturnedNull()
            Me(Me.tableGetSalesJournalSalesPrintRebuild.TotalReturnedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalSalesNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalSalesPrintRebuild.TotalSalesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalSalesNull()
            Me(Me.tableGetSalesJournalSalesPrintRebuild.TotalSalesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalTransfersNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalSalesPrintRebuild.TotalTransfersColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalTransfersNull()
            Me(Me.tableGetSalesJournalSalesPrintRebuild.TotalTransfersColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalAccountForNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalSalesPrintRebuild.TotalAccountForColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalAccountForNull()
            Me(Me.tableGetSalesJournalSalesPrintRebuild.TotalAccountForColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAmountLoadedNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalSalesPrintRebuild.AmountLoadedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAmountLoadedNull()
            Me(Me.tableGetSalesJournalSalesPrintRebuild.AmountLoadedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBalEndOfDayNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalSalesPrintRebuild.BalEndOfDayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBalEndOfDayNull()
            Me(Me.tableGetSalesJournalSalesPrintRebuild.BalEndOfDayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActualInventoryNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalSalesPrintRebuild.ActualInventoryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActualInventoryNull()
            Me(Me.tableGetSalesJournalSalesPrintRebuild.ActualInventoryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOverShortNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalSalesPrintRebuild.OverShortColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOverShortNull()
            Me(Me.tableGetSalesJournalSalesPrintRebuild.OverShortColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    Partial Public Class GetSalesJournalSalesPrintRebuildRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetSalesJournalSalesPrintRebuildRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetSalesJournalSalesPrintRebuildRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetSalesJournalSalesPrintRebuildRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetSalesJournalTransfersRow
        Inherits Global.System.Data.DataRow
        
        Private tableGetSalesJournalTransfers As GetSalesJournalTransfersDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetSalesJournalTransfers = CType(Me.Table,GetSalesJournalTransfersDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property item_no() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalTransfers.item_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'item_no' in table 'GetSalesJournalTransfers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalTransfers.item_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property quantity() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalTransfers.quantityColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'quantity' in table 'GetSalesJournalTransfers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalTransfers.quantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isitem_noNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalTransfers.item_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setitem_noNull()
            Me(Me.tableGetSalesJournalTransfers.item_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsquantityNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalTransfers.quantityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetquantityNull()
            Me(Me.tableGetSalesJournalTransfers.quantityColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    Partial Public Class GetSalesJournalTransfersRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetSalesJournalTransfersRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetSalesJournalTransfersRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetSalesJournalTransfersRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class GetSalesTaxListDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sales_taxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsales_tax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property countyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncounty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chrTaxCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchrTaxCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As GetSalesTaxListRow
            Get
                Return CType(Me.Rows(index),GetSalesTaxListRow)
            End Get
        End Property
        
        Public Event GetSalesTaxListRowChanging As GetSalesTaxListRowChangeEventHandler
        
        Public Event GetSalesTaxListRowChanged As GetSalesTaxListRowChangeEventHandler
        
        Public Event GetSalesTaxListRowDeleting As GetSalesTaxListRowChangeEventHandler
        
        Public Event GetSalesTaxListRowDeleted As GetSalesTaxListRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddGetSalesTaxListRow(ByVal row As GetSalesTaxListRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddGetSalesTaxListRow(ByVal sales_tax As String, ByVal state As String, ByVal county As String, ByVal city As String, ByVal Desc As String, ByVal chrTaxCode As String) As GetSalesTaxListRow
            Dim rowGetSalesTaxListRow As GetSalesTaxListRow = CType(Me.NewRow,GetSalesTaxListRow)
            Dim columnValuesArray() As Object = New Object() {sales_tax, state, county, city, Desc, chrTaxCode}
            rowGetSalesTaxListRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGetSalesTaxListRow)
            Return rowGetSalesTaxListRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As GetSalesTaxListDataTable = CType(MyBase.Clone,GetSalesTaxListDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New GetSalesTaxListDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnsales_tax = MyBase.Columns("sales_tax")
            Me.columnstate = MyBase.Columns("state")
            Me.columncounty = MyBase.Columns("county")
            Me.columncity = MyBase.Columns("city")
            Me.columnDesc = MyBase.Columns("Desc")
            Me.columnchrTaxCode = MyBase.Columns("chrTaxCode")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnsales_tax = New Global.System.Data.DataColumn("sales_tax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsales_tax)
            Me.columnstate = New Global.System.Data.DataColumn("state", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstate)
            Me.columncounty = New Global.System.Data.DataColumn("county", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncounty)
            Me.columncity = New Global.System.Data.DataColumn("city", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncity)
            Me.columnDesc = New Global.System.Data.DataColumn("Desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesc)
            Me.columnchrTaxCode = New Global.System.Data.DataColumn("chrTaxCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchrTaxCode)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewGetSalesTaxListRow() As GetSalesTaxListRow
            Return CType(Me.NewRow,GetSalesTaxListRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GetSalesTaxListRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GetSalesTaxListRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.GetSalesTaxListRowChangedEvent) Is Nothing) Then
                RaiseEvent GetSalesTaxListRowChanged(Me, New GetSalesTaxListRowChangeEvent(CType(e.Row,GetSalesTaxListRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.GetSalesTaxListRowChangingEvent) Is Nothing) Then
                RaiseEvent GetSalesTaxListRowChanging(Me, New GetSalesTaxListRowChangeEvent(CType(e.Row,GetSalesTaxListRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.GetSalesTaxListRowDeletedEvent) Is Nothing) Then
                RaiseEvent GetSalesTaxListRowDeleted(Me, New GetSalesTaxListRowChangeEvent(CType(e.Row,GetSalesTaxListRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.GetSalesTaxListRowDeletingEvent) Is Nothing) Then
                RaiseEvent GetSalesTaxListRowDeleting(Me, New GetSalesTaxListRowChangeEvent(CType(e.Row,GetSalesTaxListRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveGetSalesTaxListRow(ByVal row As GetSalesTaxListRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ET2000TSDataSet = New ET2000TSDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "GetSalesTaxListDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    Partial Public Class GetSalesTaxListRow
        Inherits Global.System.Data.DataRow
        
        Private tableGetSalesTaxList As GetSalesTaxListDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetSalesTaxList = CType(Me.Table,GetSalesTaxListDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sales_tax() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesTaxList.sales_taxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sales_tax' in table 'GetSalesTaxList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesTaxList.sales_taxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property state() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesTaxList.stateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'state' in table 'GetSalesTaxList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesTaxList.stateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property county() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesTaxList.countyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'county' in table 'GetSalesTaxList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesTaxList.countyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property city() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesTaxList.cityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'city' in table 'GetSalesTaxList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesTaxList.cityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Desc() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesTaxList.DescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Desc' in table 'GetSalesTaxList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesTaxList.DescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrTaxCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesTaxList.chrTaxCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrTaxCode' in table 'GetSalesTaxList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesTaxList.chrTaxCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issales_taxNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesTaxList.sales_taxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsales_taxNull()
            Me(Me.tableGetSalesTaxList.sales_taxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstateNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesTaxList.stateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstateNull()
            Me(Me.tableGetSalesTaxList.stateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscountyNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesTaxList.countyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcountyNull()
            Me(Me.tableGetSalesTaxList.countyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscityNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesTaxList.cityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcityNull()
            Me(Me.tableGetSalesTaxList.cityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesTaxList.DescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescNull()
            Me(Me.tableGetSalesTaxList.DescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrTaxCodeNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesTaxList.chrTaxCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrTaxCodeNull()
            Me(Me.tableGetSalesTaxList.chrTaxCodeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    Partial Public Class GetSalesTaxListRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetSalesTaxListRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetSalesTaxListRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetSalesTaxListRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class GetSendReceiveDataDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "GetSendReceiveData"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TableTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTableType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TableNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTableName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TableDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTableDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SourceTableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSourceTable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RecordCountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecordCount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OutputFileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOutputFile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As GetSendReceiveDataRow
            Get
                Return CType(Me.Rows(index),GetSendReceiveDataRow)
            End Get
        End Property
        
        Public Event GetSendReceiveDataRowChanging As GetSendReceiveDataRowChangeEventHandler
        
        Public Event GetSendReceiveDataRowChanged As GetSendReceiveDataRowChangeEventHandler
        
        Public Event GetSendReceiveDataRowDeleting As GetSendReceiveDataRowChangeEventHandler
        
        Public Event GetSendReceiveDataRowDeleted As GetSendReceiveDataRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddGetSendReceiveDataRow(ByVal row As GetSendReceiveDataRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddGetSendReceiveDataRow(ByVal TableType As String, ByVal TableName As String, ByVal TableDesc As String, ByVal SourceTable As String, ByVal RecordCount As Integer, ByVal OutputFile As String) As GetSendReceiveDataRow
            Dim rowGetSendReceiveDataRow As GetSendReceiveDataRow = CType(Me.NewRow,GetSendReceiveDataRow)
            Dim columnValuesArray() As Object = New Object() {TableType, TableName, TableDesc, SourceTable, RecordCount, OutputFile}
            rowGetSendReceiveDataRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGetSendReceiveDataRow)
            Return rowGetSendReceiveDataRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As GetSendReceiveDataDataTable = CType(MyBase.Clone,GetSendReceiveDataDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New GetSendReceiveDataDataTable()
        End Function
    End Class
    
    Partial Public Class GetSendReceiveDataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetSendReceiveData = CType(Me.Table,GetSendReceiveDataDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TableType() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetSendReceiveData.TableTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TableType' in table 'GetSendReceiveData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSendReceiveData.TableTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TableName() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetSendReceiveData.TableNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TableName' in table 'GetSendReceiveData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSendReceiveData.TableNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TableDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetSendReceiveData.TableDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TableDesc' in table 'GetSendReceiveData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSendReceiveData.TableDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SourceTable() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetSendReceiveData.SourceTableColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SourceTable' in table 'GetSendReceiveData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSendReceiveData.SourceTableColumn) = value
            End Set
        End Property
    End Class
    
    Partial Public Class GetSendReceiveDataRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetSendReceiveDataRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetSendReceiveDataRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetSendReceiveDataRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetSendReceiveResultDataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColumn3Null()
            Me(Me.tableGetSendReceiveResultData.Column3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColumn4Null() As Boolean
            Return Me.IsNull(Me.tableGetSendReceiveResultData.Column4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColumn4Null()
            Me(Me.tableGetSendReceiveResultData.Column4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColumn5Null() As Boolean
            Return Me.IsNull(Me.tableGetSendReceiveResultData.Column5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColumn5Null()
            Me(Me.tableGetSendReceiveResultData.Column5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColumn6Null() As Boolean
            Return Me.IsNull(Me.tableGetSendReceiveResultData.Column6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColumn6Null()
            Me(Me.tableGetSendReceiveResultData.Column6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColumn7Null() As Boolean
            Return Me.IsNull(Me.tableGetSendReceiveResultData.Column7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColumn7Null()
            Me(Me.tableGetSendReceiveResultData.Column7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColumn8Null() As Boolean
            Return Me.IsNull(Me.tableGetSendReceiveResultData.Column8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColumn8Null()
            Me(Me.tableGetSendReceiveResultData.Column8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColumn9Null() As Boolean
            Return Me.IsNull(Me.tableGetSendReceiveResultData.Column9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColumn9Null()
            Me(Me.tableGetSendReceiveResultData.Column9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColumn10Null() As Boolean
            Return Me.IsNull(Me.tableGetSendReceiveResultData.Column10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColumn10Null()
            Me(Me.tableGetSendReceiveResultData.Column10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColumn11Null() As Boolean
            Return Me.IsNull(Me.tableGetSendReceiveResultData.Column11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColumn11Null()
            Me(Me.tableGetSendReceiveResultData.Column11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColumn12Null() As Boolean
            Return Me.IsNull(Me.tableGetSendReceiveResultData.Column12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColumn12Null()
            Me(Me.tableGetSendReceiveResultData.Column12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isok_to_billNull() As Boolean
            Return Me.IsNull(Me.tableGetSendReceiveResultData.ok_to_billColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setok_to_billNull()
            Me(Me.tableGetSendReceiveResultData.ok_to_billColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColumn13Null() As Boolean
            Return Me.IsNull(Me.tableGetSendReceiveResultData.Column13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColumn13Null()
            Me(Me.tableGetSendReceiveResultData.Column13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvoidNull() As Boolean
            Return Me.IsNull(Me.tableGetSendReceiveResultData.voidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvoidNull()
            Me(Me.tableGetSendReceiveResultData.voidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstransmitdNull() As Boolean
            Return Me.IsNull(Me.tableGetSendReceiveResultData.transmitdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettransmitdNull()
            Me(Me.tableGetSendReceiveResultData.transmitdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrCommentNull() As Boolean
            Return Me.IsNull(Me.tableGetSendReceiveResultData.chrCommentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrCommentNull()
            Me(Me.tableGetSendReceiveResultData.chrCommentColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    Partial Public Class GetSendReceiveResultDataRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetSendReceiveResultDataRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetSendReceiveResultDataRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetSendReceiveResultDataRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetSplitsLocationsRow
        Inherits Global.System.Data.DataRow
        
        Private tableGetSplitsLocations As GetSplitsLocationsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetSplitsLocations = CType(Me.Table,GetSplitsLocationsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bpname() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetSplitsLocations.bpnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bpname' in table 'GetSplitsLocations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSplitsLocations.bpnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bp_no() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetSplitsLocations.bp_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bp_no' in table 'GetSplitsLocations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSplitsLocations.bp_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsbpnameNull() As Boolean
            Return Me.IsNull(Me.tableGetSplitsLocations.bpnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetbpnameNull()
            Me(Me.tableGetSplitsLocations.bpnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbp_noNull() As Boolean
            Return Me.IsNull(Me.tableGetSplitsLocations.bp_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbp_noNull()
            Me(Me.tableGetSplitsLocations.bp_noColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    Partial Public Class GetSplitsLocationsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetSplitsLocationsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetSplitsLocationsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetSplitsLocationsRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetStatusCodeItemsRow
        Inherits Global.System.Data.DataRow
        
        Private tableGetStatusCodeItems As GetStatusCodeItemsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetStatusCodeItems = CType(Me.Table,GetStatusCodeItemsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrID() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetStatusCodeItems.chrIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrID' in table 'GetStatusCodeItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetStatusCodeItems.chrIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrDesc() As String
            Get
                Return CType(Me(Me.tableGetStatusCodeItems.chrDescColumn),String)
            End Get
            Set
                Me(Me.tableGetStatusCodeItems.chrDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrIDNull() As Boolean
            Return Me.IsNull(Me.tableGetStatusCodeItems.chrIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrIDNull()
            Me(Me.tableGetStatusCodeItems.chrIDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    Partial Public Class GetStatusCodeItemsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetStatusCodeItemsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetStatusCodeItemsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetStatusCodeItemsRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetSubstituteXRefRow
        Inherits Global.System.Data.DataRow
        
        Private tableGetSubstituteXRef As GetSubstituteXRefDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetSubstituteXRef = CType(Me.Table,GetSubstituteXRefDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrSoldItem() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetSubstituteXRef.chrSoldItemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrSoldItem' in table 'GetSubstituteXRef' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSubstituteXRef.chrSoldItemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrSubstituteItem() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetSubstituteXRef.chrSubstituteItemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrSubstituteItem' in table 'GetSubstituteXRef' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSubstituteXRef.chrSubstituteItemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrSoldItemNull() As Boolean
            Return Me.IsNull(Me.tableGetSubstituteXRef.chrSoldItemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrSoldItemNull()
            Me(Me.tableGetSubstituteXRef.chrSoldItemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrSubstituteItemNull() As Boolean
            Return Me.IsNull(Me.tableGetSubstituteXRef.chrSubstituteItemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrSubstituteItemNull()
            Me(Me.tableGetSubstituteXRef.chrSubstituteItemColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    Partial Public Class GetSubstituteXRefRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetSubstituteXRefRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetSubstituteXRefRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetSubstituteXRefRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetSystemLPItemsRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetSystemLPItems = CType(Me.Table,GetSystemLPItemsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property intID() As Integer
            Get
                Return CType(Me(Me.tableGetSystemLPItems.intIDColumn),Integer)
            End Get
            Set
                Me(Me.tableGetSystemLPItems.intIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrID() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetSystemLPItems.chrIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrID' in table 'GetSystemLPItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSystemLPItems.chrIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrParamDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetSystemLPItems.chrParamDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrParamDesc' in table 'GetSystemLPItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSystemLPItems.chrParamDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrParamValue() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetSystemLPItems.chrParamValueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrParamValue' in table 'GetSystemLPItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSystemLPItems.chrParamValueColumn) = value
            End Set
        End Property
    End Class
    
    Partial Public Class GetSystemLPItemsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetSystemLPItemsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetSystemLPItemsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetSystemLPItemsRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetSystemSetupPageEightRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetSystemSetupPageEightRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetSystemSetupPageEightRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetSystemSetupPageEightRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetSystemSetupPageFiveRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetSystemSetupPageFiveRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetSystemSetupPageFiveRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetSystemSetupPageFiveRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetSystemSetupPageOneRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetSystemSetupPageOneRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetSystemSetupPageOneRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetSystemSetupPageOneRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetSystemSetupPageSevenRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetSystemSetupPageSevenRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetSystemSetupPageSevenRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetSystemSetupPageSevenRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetSystemSetupPageSixRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetSystemSetupPageSixRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetSystemSetupPageSixRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetSystemSetupPageSixRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetSystemSetupPageTwoRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property intDisplaySize() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGetSystemSetupPageTwo.intDisplaySizeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'intDisplaySize' in table 'GetSystemSetupPageTwo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSystemSetupPageTwo.intDisplaySizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property intSortOrder() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGetSystemSetupPageTwo.intSortOrderColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'intSortOrder' in table 'GetSystemSetupPageTwo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSystemSetupPageTwo.intSortOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property intPageNumber() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGetSystemSetupPageTwo.intPageNumberColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'intPageNumber' in table 'GetSystemSetupPageTwo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSystemSetupPageTwo.intPageNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrValidationCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetSystemSetupPageTwo.chrValidationCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrValidationCode' in table 'GetSystemSetupPageTwo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSystemSetupPageTwo.chrValidationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrShowValidation() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetSystemSetupPageTwo.chrShowValidationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrShowValidation' in table 'GetSystemSetupPageTwo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSystemSetupPageTwo.chrShowValidationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrIDNull() As Boolean
            Return Me.IsNull(Me.tableGetSystemSetupPageTwo.chrIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrIDNull()
            Me(Me.tableGetSystemSetupPageTwo.chrIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrParamDescNull() As Boolean
            Return Me.IsNull(Me.tableGetSystemSetupPageTwo.chrParamDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrParamDescNull()
            Me(Me.tableGetSystemSetupPageTwo.chrParamDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrParamValueNull() As Boolean
            Return Me.IsNull(Me.tableGetSystemSetupPageTwo.chrParamValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrParamValueNull()
            Me(Me.tableGetSystemSetupPageTwo.chrParamValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrParamTypeNull() As Boolean
            Return Me.IsNull(Me.tableGetSystemSetupPageTwo.chrParamTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrParamTypeNull()
            Me(Me.tableGetSystemSetupPageTwo.chrParamTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsintDisplaySizeNull() As Boolean
            Return Me.IsNull(Me.tableGetSystemSetupPageTwo.intDisplaySizeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetintDisplaySizeNull()
            Me(Me.tableGetSystemSetupPageTwo.intDisplaySizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsintSortOrderNull() As Boolean
            Return Me.IsNull(Me.tableGetSystemSetupPageTwo.intSortOrderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetintSortOrderNull()
            Me(Me.tableGetSystemSetupPageTwo.intSortOrderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsintPageNumberNull() As Boolean
            Return Me.IsNull(Me.tableGetSystemSetupPageTwo.intPageNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetintPageNumberNull()
            Me(Me.tableGetSystemSetupPageTwo.intPageNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrValidationCodeNull() As Boolean
            Return Me.IsNull(Me.tableGetSystemSetupPageTwo.chrValidationCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrValidationCodeNull()
            Me(Me.tableGetSystemSetupPageTwo.chrValidationCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrShowValidationNull() As Boolean
            Return Me.IsNull(Me.tableGetSystemSetupPageTwo.chrShowValidationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrShowValidationNull()
            Me(Me.tableGetSystemSetupPageTwo.chrShowValidationColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    Partial Public Class GetSystemSetupPageTwoRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetSystemSetupPageTwoRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetSystemSetupPageTwoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetSystemSetupPageTwoRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetSystemSplPetroRow
        Inherits Global.System.Data.DataRow
        
        Private tableGetSystemSplPetro As GetSystemSplPetroDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetSystemSplPetro = CType(Me.Table,GetSystemSplPetroDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property intID() As Integer
            Get
                Return CType(Me(Me.tableGetSystemSplPetro.intIDColumn),Integer)
            End Get
            Set
                Me(Me.tableGetSystemSplPetro.intIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrID() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetSystemSplPetro.chrIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrID' in table 'GetSystemSplPetro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSystemSplPetro.chrIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrParamDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetSystemSplPetro.chrParamDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrParamDesc' in table 'GetSystemSplPetro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSystemSplPetro.chrParamDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrParamValue() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetSystemSplPetro.chrParamValueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrParamValue' in table 'GetSystemSplPetro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSystemSplPetro.chrParamValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrParamType() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetSystemSplPetro.chrParamTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrParamType' in table 'GetSystemSplPetro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSystemSplPetro.chrParamTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property intDisplaySize() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGetSystemSplPetro.intDisplaySizeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'intDisplaySize' in table 'GetSystemSplPetro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSystemSplPetro.intDisplaySizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property intSortOrder() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGetSystemSplPetro.intSortOrderColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'intSortOrder' in table 'GetSystemSplPetro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSystemSplPetro.intSortOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property intPageNumber() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGetSystemSplPetro.intPageNumberColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'intPageNumber' in table 'GetSystemSplPetro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSystemSplPetro.intPageNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrValidationCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetSystemSplPetro.chrValidationCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrValidationCode' in table 'GetSystemSplPetro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSystemSplPetro.chrValidationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrShowValidation() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetSystemSplPetro.chrShowValidationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrShowValidation' in table 'GetSystemSplPetro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSystemSplPetro.chrShowValidationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrIDNull() As Boolean
            Return Me.IsNull(Me.tableGetSystemSplPetro.chrIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrIDNull()
            Me(Me.tableGetSystemSplPetro.chrIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrParamDescNull() As Boolean
            Return Me.IsNull(Me.tableGetSystemSplPetro.chrParamDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrParamDescNull()
            Me(Me.tableGetSystemSplPetro.chrParamDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrParamValueNull() As Boolean
            Return Me.IsNull(Me.tableGetSystemSplPetro.chrParamValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrParamValueNull()
            Me(Me.tableGetSystemSplPetro.chrParamValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrParamTypeNull() As Boolean
            Return Me.IsNull(Me.tableGetSystemSplPetro.chrParamTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrParamTypeNull()
            Me(Me.tableGetSystemSplPetro.chrParamTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsintDisplaySizeNull() As Boolean
            Return Me.IsNull(Me.tableGetSystemSplPetro.intDisplaySizeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetintDisplaySizeNull()
            Me(Me.tableGetSystemSplPetro.intDisplaySizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsintSortOrderNull() As Boolean
            Return Me.IsNull(Me.tableGetSystemSplPetro.intSortOrderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetintSortOrderNull()
            Me(Me.tableGetSystemSplPetro.intSortOrderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsintPageNumberNull() As Boolean
            Return Me.IsNull(Me.tableGetSystemSplPetro.intPageNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetintPageNumberNull()
            Me(Me.tableGetSystemSplPetro.intPageNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrValidationCodeNull() As Boolean
            Return Me.IsNull(Me.tableGetSystemSplPetro.chrValidationCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrValidationCodeNull()
            Me(Me.tableGetSystemSplPetro.chrValidationCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrShowValidationNull() As Boolean
            Return Me.IsNull(Me.tableGetSystemSplPetro.chrShowValidationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrShowValidationNull()
            Me(Me.tableGetSystemSplPetro.chrShowValidationColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    Partial Public Class GetSystemSplPetroRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetSystemSplPetroRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetSystemSplPetroRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetSystemSplPetroRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetTranDayMonthInspectionDataRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetTranDayMonthInspectionDataRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetTranDayMonthInspectionDataRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetTranDayMonthInspectionDataRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetTransfersPrintDetailRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetTransfersPrintDetailRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetTransfersPrintDetailRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetTransfersPrintDetailRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetVehicleInspectionDataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdrivelineNull() As Boolean
            Return Me.IsNull(Me.tableGetVehicleInspectionData.drivelineColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdrivelineNull()
            Me(Me.tableGetVehicleInspectionData.drivelineColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsengineNull() As Boolean
            Return Me.IsNull(Me.tableGetVehicleInspectionData.engineColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetengineNull()
            Me(Me.tableGetVehicleInspectionData.engineColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsexhaustNull() As Boolean
            Return Me.IsNull(Me.tableGetVehicleInspectionData.exhaustColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetexhaustNull()
            Me(Me.tableGetVehicleInspectionData.exhaustColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfuel_leakNull() As Boolean
            Return Me.IsNull(Me.tableGetVehicleInspectionData.fuel_leakColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfuel_leakNull()
            Me(Me.tableGetVehicleInspectionData.fuel_leakColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isoil_leakNull() As Boolean
            Return Me.IsNull(Me.tableGetVehicleInspectionData.oil_leakColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setoil_leakNull()
            Me(Me.tableGetVehicleInspectionData.oil_leakColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscoolantNull() As Boolean
            Return Me.IsNull(Me.tableGetVehicleInspectionData.coolantColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcoolantNull()
            Me(Me.tableGetVehicleInspectionData.coolantColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfire_extNull() As Boolean
            Return Me.IsNull(Me.tableGetVehicleInspectionData.fire_extColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfire_extNull()
            Me(Me.tableGetVehicleInspectionData.fire_extColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfaxleNull() As Boolean
            Return Me.IsNull(Me.tableGetVehicleInspectionData.faxleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfaxleNull()
            Me(Me.tableGetVehicleInspectionData.faxleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfuel_tanksNull() As Boolean
            Return Me.IsNull(Me.tableGetVehicleInspectionData.fuel_tanksColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfuel_tanksNull()
            Me(Me.tableGetVehicleInspectionData.fuel_tanksColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsheaterNull() As Boolean
            Return Me.IsNull(Me.tableGetVehicleInspectionData.heaterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetheaterNull()
            Me(Me.tableGetVehicleInspectionData.heaterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IshornNull() As Boolean
            Return Me.IsNull(Me.tableGetVehicleInspectionData.hornColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SethornNull()
            Me(Me.tableGetVehicleInspectionData.hornColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslightsNull() As Boolean
            Return Me.IsNull(Me.tableGetVehicleInspectionData.lightsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlightsNull()
            Me(Me.tableGetVehicleInspectionData.lightsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsgaugesNull() As Boolean
            Return Me.IsNull(Me.tableGetVehicleInspectionData.gaugesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetgaugesNull()
            Me(Me.tableGetVehicleInspectionData.gaugesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmirrorsNull() As Boolean
            Return Me.IsNull(Me.tableGetVehicleInspectionData.mirrorsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmirrorsNull()
            Me(Me.tableGetVehicleInspectionData.mirrorsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismud_flapsNull() As Boolean
            Return Me.IsNull(Me.tableGetVehicleInspectionData.mud_flapsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmud_flapsNull()
            Me(Me.tableGetVehicleInspectionData.mud_flapsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isoil_pressNull() As Boolean
            Return Me.IsNull(Me.tableGetVehicleInspectionData.oil_pressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setoil_pressNull()
            Me(Me.tableGetVehicleInspectionData.oil_pressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsplacardsNull() As Boolean
            Return Me.IsNull(Me.tableGetVehicleInspectionData.placardsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetplacardsNull()
            Me(Me.tableGetVehicleInspectionData.placardsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsradiatorNull() As Boolean
            Return Me.IsNull(Me.tableGetVehicleInspectionData.radiatorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetradiatorNull()
            Me(Me.tableGetVehicleInspectionData.radiatorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isrear_endNull() As Boolean
            Return Me.IsNull(Me.tableGetVehicleInspectionData.rear_endColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrear_endNull()
            Me(Me.tableGetVehicleInspectionData.rear_endColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssafetyNull() As Boolean
            Return Me.IsNull(Me.tableGetVehicleInspectionData.safetyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsafetyNull()
            Me(Me.tableGetVehicleInspectionData.safetyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsspringsNull() As Boolean
            Return Me.IsNull(Me.tableGetVehicleInspectionData.springsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetspringsNull()
            Me(Me.tableGetVehicleInspectionData.springsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssteeringNull() As Boolean
            Return Me.IsNull(Me.tableGetVehicleInspectionData.steeringColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsteeringNull()
            Me(Me.tableGetVehicleInspectionData.steeringColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstachographNull() As Boolean
            Return Me.IsNull(Me.tableGetVehicleInspectionData.tachographColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettachographNull()
            Me(Me.tableGetVehicleInspectionData.tachographColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstanksNull() As Boolean
            Return Me.IsNull(Me.tableGetVehicleInspectionData.tanksColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettanksNull()
            Me(Me.tableGetVehicleInspectionData.tanksColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstiresNull() As Boolean
            Return Me.IsNull(Me.tableGetVehicleInspectionData.tiresColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettiresNull()
            Me(Me.tableGetVehicleInspectionData.tiresColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstransmisnNull() As Boolean
            Return Me.IsNull(Me.tableGetVehicleInspectionData.transmisnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettransmisnNull()
            Me(Me.tableGetVehicleInspectionData.transmisnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IshosesNull() As Boolean
            Return Me.IsNull(Me.tableGetVehicleInspectionData.hosesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SethosesNull()
            Me(Me.tableGetVehicleInspectionData.hosesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IswheelsNull() As Boolean
            Return Me.IsNull(Me.tableGetVehicleInspectionData.wheelsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetwheelsNull()
            Me(Me.tableGetVehicleInspectionData.wheelsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IswindowsNull() As Boolean
            Return Me.IsNull(Me.tableGetVehicleInspectionData.windowsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetwindowsNull()
            Me(Me.tableGetVehicleInspectionData.windowsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IswipersNull() As Boolean
            Return Me.IsNull(Me.tableGetVehicleInspectionData.wipersColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetwipersNull()
            Me(Me.tableGetVehicleInspectionData.wipersColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsotherNull() As Boolean
            Return Me.IsNull(Me.tableGetVehicleInspectionData.otherColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetotherNull()
            Me(Me.tableGetVehicleInspectionData.otherColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isno_defectNull() As Boolean
            Return Me.IsNull(Me.tableGetVehicleInspectionData.no_defectColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setno_defectNull()
            Me(Me.tableGetVehicleInspectionData.no_defectColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsremarksNull() As Boolean
            Return Me.IsNull(Me.tableGetVehicleInspectionData.remarksColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetremarksNull()
            Me(Me.tableGetVehicleInspectionData.remarksColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstruckIDNull() As Boolean
            Return Me.IsNull(Me.tableGetVehicleInspectionData.truckIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettruckIDNull()
            Me(Me.tableGetVehicleInspectionData.truckIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCoopNameNull() As Boolean
            Return Me.IsNull(Me.tableGetVehicleInspectionData.CoopNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCoopNameNull()
            Me(Me.tableGetVehicleInspectionData.CoopNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCoopAddr1Null() As Boolean
            Return Me.IsNull(Me.tableGetVehicleInspectionData.CoopAddr1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCoopAddr1Null()
            Me(Me.tableGetVehicleInspectionData.CoopAddr1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCoopAddr2Null() As Boolean
            Return Me.IsNull(Me.tableGetVehicleInspectionData.CoopAddr2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCoopAddr2Null()
            Me(Me.tableGetVehicleInspectionData.CoopAddr2Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    Partial Public Class GetVehicleInspectionDataRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetVehicleInspectionDataRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetVehicleInspectionDataRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetVehicleInspectionDataRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetVoidDeliveryDocumentListRow
        Inherits Global.System.Data.DataRow
        
        Private tableGetVoidDeliveryDocumentList As GetVoidDeliveryDocumentListDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetVoidDeliveryDocumentList = CType(Me.Table,GetVoidDeliveryDocumentListDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ticket_no() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetVoidDeliveryDocumentList.ticket_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ticket_no' in table 'GetVoidDeliveryDocumentList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetVoidDeliveryDocumentList.ticket_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bdate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableGetVoidDeliveryDocumentList.bdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bdate' in table 'GetVoidDeliveryDocumentList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetVoidDeliveryDocumentList.bdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TicketDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetVoidDeliveryDocumentList.TicketDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TicketDesc' in table 'GetVoidDeliveryDocumentList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetVoidDeliveryDocumentList.TicketDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isticket_noNull() As Boolean
            Return Me.IsNull(Me.tableGetVoidDeliveryDocumentList.ticket_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setticket_noNull()
            Me(Me.tableGetVoidDeliveryDocumentList.ticket_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsbdateNull() As Boolean
            Return Me.IsNull(Me.tableGetVoidDeliveryDocumentList.bdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetbdateNull()
            Me(Me.tableGetVoidDeliveryDocumentList.bdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTicketDescNull() As Boolean
            Return Me.IsNull(Me.tableGetVoidDeliveryDocumentList.TicketDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTicketDescNull()
            Me(Me.tableGetVoidDeliveryDocumentList.TicketDescColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    Partial Public Class GetVoidDeliveryDocumentListRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetVoidDeliveryDocumentListRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetVoidDeliveryDocumentListRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetVoidDeliveryDocumentListRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetVoidInvoiceListRow
        Inherits Global.System.Data.DataRow
        
        Private tableGetVoidInvoiceList As GetVoidInvoiceListDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetVoidInvoiceList = CType(Me.Table,GetVoidInvoiceListDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ticket_no() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetVoidInvoiceList.ticket_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ticket_no' in table 'GetVoidInvoiceList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetVoidInvoiceList.ticket_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sdate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableGetVoidInvoiceList.sdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sdate' in table 'GetVoidInvoiceList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetVoidInvoiceList.sdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TicketDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetVoidInvoiceList.TicketDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TicketDesc' in table 'GetVoidInvoiceList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetVoidInvoiceList.TicketDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isticket_noNull() As Boolean
            Return Me.IsNull(Me.tableGetVoidInvoiceList.ticket_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setticket_noNull()
            Me(Me.tableGetVoidInvoiceList.ticket_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssdateNull() As Boolean
            Return Me.IsNull(Me.tableGetVoidInvoiceList.sdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsdateNull()
            Me(Me.tableGetVoidInvoiceList.sdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTicketDescNull() As Boolean
            Return Me.IsNull(Me.tableGetVoidInvoiceList.TicketDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTicketDescNull()
            Me(Me.tableGetVoidInvoiceList.TicketDescColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    Partial Public Class GetVoidInvoiceListRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetVoidInvoiceListRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetVoidInvoiceListRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetVoidInvoiceListRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetVoidReceiptsListRow
        Inherits Global.System.Data.DataRow
        
        Private tableGetVoidReceiptsList As GetVoidReceiptsListDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetVoidReceiptsList = CType(Me.Table,GetVoidReceiptsListDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ticket_no() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetVoidReceiptsList.ticket_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ticket_no' in table 'GetVoidReceiptsList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetVoidReceiptsList.ticket_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sdate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableGetVoidReceiptsList.sdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sdate' in table 'GetVoidReceiptsList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetVoidReceiptsList.sdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TicketDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetVoidReceiptsList.TicketDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TicketDesc' in table 'GetVoidReceiptsList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetVoidReceiptsList.TicketDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isticket_noNull() As Boolean
            Return Me.IsNull(Me.tableGetVoidReceiptsList.ticket_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setticket_noNull()
            Me(Me.tableGetVoidReceiptsList.ticket_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssdateNull() As Boolean
            Return Me.IsNull(Me.tableGetVoidReceiptsList.sdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsdateNull()
            Me(Me.tableGetVoidReceiptsList.sdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTicketDescNull() As Boolean
            Return Me.IsNull(Me.tableGetVoidReceiptsList.TicketDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTicketDescNull()
            Me(Me.tableGetVoidReceiptsList.TicketDescColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    Partial Public Class GetVoidReceiptsListRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetVoidReceiptsListRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetVoidReceiptsListRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetVoidReceiptsListRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetVoidTransfersListRow
        Inherits Global.System.Data.DataRow
        
        Private tableGetVoidTransfersList As GetVoidTransfersListDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetVoidTransfersList = CType(Me.Table,GetVoidTransfersListDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ticket_no() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetVoidTransfersList.ticket_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ticket_no' in table 'GetVoidTransfersList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetVoidTransfersList.ticket_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tdate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableGetVoidTransfersList.tdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tdate' in table 'GetVoidTransfersList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetVoidTransfersList.tdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TicketDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetVoidTransfersList.TicketDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TicketDesc' in table 'GetVoidTransfersList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetVoidTransfersList.TicketDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isticket_noNull() As Boolean
            Return Me.IsNull(Me.tableGetVoidTransfersList.ticket_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setticket_noNull()
            Me(Me.tableGetVoidTransfersList.ticket_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstdateNull() As Boolean
            Return Me.IsNull(Me.tableGetVoidTransfersList.tdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettdateNull()
            Me(Me.tableGetVoidTransfersList.tdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTicketDescNull() As Boolean
            Return Me.IsNull(Me.tableGetVoidTransfersList.TicketDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTicketDescNull()
            Me(Me.tableGetVoidTransfersList.TicketDescColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    Partial Public Class GetVoidTransfersListRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetVoidTransfersListRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetVoidTransfersListRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetVoidTransfersListRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class UpdateMTDGallonDataRow
        Inherits Global.System.Data.DataRow
        
        Private tableUpdateMTDGallonData As UpdateMTDGallonDataDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableUpdateMTDGallonData = CType(Me.Table,UpdateMTDGallonDataDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property item_no() As String
            Get
                Try 
                    Return CType(Me(Me.tableUpdateMTDGallonData.item_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'item_no' in table 'UpdateMTDGallonData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUpdateMTDGallonData.item_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sale_gals() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableUpdateMTDGallonData.sale_galsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sale_gals' in table 'UpdateMTDGallonData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUpdateMTDGallonData.sale_galsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property book_gals() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableUpdateMTDGallonData.book_galsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'book_gals' in table 'UpdateMTDGallonData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUpdateMTDGallonData.book_galsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tran_gals() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableUpdateMTDGallonData.tran_galsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tran_gals' in table 'UpdateMTDGallonData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUpdateMTDGallonData.tran_galsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property total_gals() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableUpdateMTDGallonData.total_galsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'total_gals' in table 'UpdateMTDGallonData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUpdateMTDGallonData.total_galsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ovrshrt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableUpdateMTDGallonData.ovrshrtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ovrshrt' in table 'UpdateMTDGallonData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUpdateMTDGallonData.ovrshrtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property flush_gals() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableUpdateMTDGallonData.flush_galsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'flush_gals' in table 'UpdateMTDGallonData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUpdateMTDGallonData.flush_galsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isitem_noNull() As Boolean
            Return Me.IsNull(Me.tableUpdateMTDGallonData.item_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setitem_noNull()
            Me(Me.tableUpdateMTDGallonData.item_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issale_galsNull() As Boolean
            Return Me.IsNull(Me.tableUpdateMTDGallonData.sale_galsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsale_galsNull()
            Me(Me.tableUpdateMTDGallonData.sale_galsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbook_galsNull() As Boolean
            Return Me.IsNull(Me.tableUpdateMTDGallonData.book_galsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbook_galsNull()
            Me(Me.tableUpdateMTDGallonData.book_galsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istran_galsNull() As Boolean
            Return Me.IsNull(Me.tableUpdateMTDGallonData.tran_galsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settran_galsNull()
            Me(Me.tableUpdateMTDGallonData.tran_galsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istotal_galsNull() As Boolean
            Return Me.IsNull(Me.tableUpdateMTDGallonData.total_galsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settotal_galsNull()
            Me(Me.tableUpdateMTDGallonData.total_galsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsovrshrtNull() As Boolean
            Return Me.IsNull(Me.tableUpdateMTDGallonData.ovrshrtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetovrshrtNull()
            Me(Me.tableUpdateMTDGallonData.ovrshrtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isflush_galsNull() As Boolean
            Return Me.IsNull(Me.tableUpdateMTDGallonData.flush_galsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setflush_galsNull()
            Me(Me.tableUpdateMTDGallonData.flush_galsColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    Partial Public Class UpdateMTDGallonDataRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As UpdateMTDGallonDataRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As UpdateMTDGallonDataRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As UpdateMTDGallonDataRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
