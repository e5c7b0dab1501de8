Partial Public Class ET2000TSDataSet
    Inherits Global.System.Data.DataSet
    
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("GetAvailableDiscountsView")) Is Nothing) Then
                MyBase.Tables.Add(New GetAvailableDiscountsViewDataTable(ds.Tables("GetAvailableDiscountsView")))
            End If
            If (Not (ds.Tables("GetBillOfLading")) Is Nothing) Then
                MyBase.Tables.Add(New GetBillOfLadingDataTable(ds.Tables("GetBillOfLading")))
            End If
            If (Not (ds.Tables("GetBookingsLocations")) Is Nothing) Then
                MyBase.Tables.Add(New GetBookingsLocationsDataTable(ds.Tables("GetBookingsLocations")))
            End If
            If (Not (ds.Tables("GetCustomerARSummary")) Is Nothing) Then
                MyBase.Tables.Add(New GetCustomerARSummaryDataTable(ds.Tables("GetCustomerARSummary")))
            End If
            If (Not (ds.Tables("GetCustomerBookingsView")) Is Nothing) Then
                MyBase.Tables.Add(New GetCustomerBookingsViewDataTable(ds.Tables("GetCustomerBookingsView")))
            End If
            If (Not (ds.Tables("GetCustomerInquireAR")) Is Nothing) Then
                MyBase.Tables.Add(New GetCustomerInquireARDataTable(ds.Tables("GetCustomerInquireAR")))
            End If
            If (Not (ds.Tables("GetCustomerInquireMain")) Is Nothing) Then
                MyBase.Tables.Add(New GetCustomerInquireMainDataTable(ds.Tables("GetCustomerInquireMain")))
            End If
            If (Not (ds.Tables("GetCustomerInvoiceRouteView")) Is Nothing) Then
                MyBase.Tables.Add(New GetCustomerInvoiceRouteViewDataTable(ds.Tables("GetCustomerInvoiceRouteView")))
            End If
            If (Not (ds.Tables("GetCustomerNotes")) Is Nothing) Then
                MyBase.Tables.Add(New GetCustomerNotesDataTable(ds.Tables("GetCustomerNotes")))
            End If
            If (Not (ds.Tables("GetCustomerRouteView")) Is Nothing) Then
                MyBase.Tables.Add(New GetCustomerRouteViewDataTable(ds.Tables("GetCustomerRouteView")))
            End If
            If (Not (ds.Tables("GetCustomerSalesView")) Is Nothing) Then
                MyBase.Tables.Add(New GetCustomerSalesViewDataTable(ds.Tables("GetCustomerSalesView")))
            End If
            If (Not (ds.Tables("GetCustomerSpecialPricingView")) Is Nothing) Then
                MyBase.Tables.Add(New GetCustomerSpecialPricingViewDataTable(ds.Tables("GetCustomerSpecialPricingView")))
            End If
            If (Not (ds.Tables("GetCustomerSplits")) Is Nothing) Then
                MyBase.Tables.Add(New GetCustomerSplitsDataTable(ds.Tables("GetCustomerSplits")))
            End If
            If (Not (ds.Tables("GetCustomerSplitsByLot")) Is Nothing) Then
                MyBase.Tables.Add(New GetCustomerSplitsByLotDataTable(ds.Tables("GetCustomerSplitsByLot")))
            End If
            If (Not (ds.Tables("GetCustomerSplitsView")) Is Nothing) Then
                MyBase.Tables.Add(New GetCustomerSplitsViewDataTable(ds.Tables("GetCustomerSplitsView")))
            End If
            If (Not (ds.Tables("GetCustomerTankList")) Is Nothing) Then
                MyBase.Tables.Add(New GetCustomerTankListDataTable(ds.Tables("GetCustomerTankList")))
            End If
            If (Not (ds.Tables("GetDelDocPrintDetail")) Is Nothing) Then
                MyBase.Tables.Add(New GetDelDocPrintDetailDataTable(ds.Tables("GetDelDocPrintDetail")))
            End If
            If (Not (ds.Tables("GetDriverRouteList")) Is Nothing) Then
                MyBase.Tables.Add(New GetDriverRouteListDataTable(ds.Tables("GetDriverRouteList")))
            End If
            If (Not (ds.Tables("GetFavoriteItems")) Is Nothing) Then
                MyBase.Tables.Add(New GetFavoriteItemsDataTable(ds.Tables("GetFavoriteItems")))
            End If
            If (Not (ds.Tables("GetFavoriteItemsEdit")) Is Nothing) Then
                MyBase.Tables.Add(New GetFavoriteItemsEditDataTable(ds.Tables("GetFavoriteItemsEdit")))
            End If
            If (Not (ds.Tables("GetFavoriteItemsList")) Is Nothing) Then
                MyBase.Tables.Add(New GetFavoriteItemsListDataTable(ds.Tables("GetFavoriteItemsList")))
            End If
            If (Not (ds.Tables("GetFuelTaxesView")) Is Nothing) Then
                MyBase.Tables.Add(New GetFuelTaxesViewDataTable(ds.Tables("GetFuelTaxesView")))
            End If
            If (Not (ds.Tables("GetFuelTaxExemptions")) Is Nothing) Then
                MyBase.Tables.Add(New GetFuelTaxExemptionsDataTable(ds.Tables("GetFuelTaxExemptions")))
            End If
            If (Not (ds.Tables("GetFuelTaxExemptView")) Is Nothing) Then
                MyBase.Tables.Add(New GetFuelTaxExemptViewDataTable(ds.Tables("GetFuelTaxExemptView")))
            End If
            If (Not (ds.Tables("GetFuelTaxItems")) Is Nothing) Then
                MyBase.Tables.Add(New GetFuelTaxItemsDataTable(ds.Tables("GetFuelTaxItems")))
            End If
            If (Not (ds.Tables("GetHosePipingInspectionData")) Is Nothing) Then
                MyBase.Tables.Add(New GetHosePipingInspectionDataDataTable(ds.Tables("GetHosePipingInspectionData")))
            End If
            If (Not (ds.Tables("GetIntDeptTransferPrintDetail")) Is Nothing) Then
                MyBase.Tables.Add(New GetIntDeptTransferPrintDetailDataTable(ds.Tables("GetIntDeptTransferPrintDetail")))
            End If
            If (Not (ds.Tables("GetInventory")) Is Nothing) Then
                MyBase.Tables.Add(New GetInventoryDataTable(ds.Tables("GetInventory")))
            End If
            If (Not (ds.Tables("GetInventoryView")) Is Nothing) Then
                MyBase.Tables.Add(New GetInventoryViewDataTable(ds.Tables("GetInventoryView")))
            End If
            If (Not (ds.Tables("GetInvoicePrintDetail")) Is Nothing) Then
                MyBase.Tables.Add(New GetInvoicePrintDetailDataTable(ds.Tables("GetInvoicePrintDetail")))
            End If
            If (Not (ds.Tables("GetItemDiscounts")) Is Nothing) Then
                MyBase.Tables.Add(New GetItemDiscountsDataTable(ds.Tables("GetItemDiscounts")))
            End If
            If (Not (ds.Tables("GetItems")) Is Nothing) Then
                MyBase.Tables.Add(New GetItemsDataTable(ds.Tables("GetItems")))
            End If
            If (Not (ds.Tables("GetLaptopConfiguration")) Is Nothing) Then
                MyBase.Tables.Add(New GetLaptopConfigurationDataTable(ds.Tables("GetLaptopConfiguration")))
            End If
            If (Not (ds.Tables("GetLaptopSetupPageFour")) Is Nothing) Then
                MyBase.Tables.Add(New GetLaptopSetupPageFourDataTable(ds.Tables("GetLaptopSetupPageFour")))
            End If
            If (Not (ds.Tables("GetLaptopSetupPageOne")) Is Nothing) Then
                MyBase.Tables.Add(New GetLaptopSetupPageOneDataTable(ds.Tables("GetLaptopSetupPageOne")))
            End If
            If (Not (ds.Tables("GetLaptopSetupPageThree")) Is Nothing) Then
                MyBase.Tables.Add(New GetLaptopSetupPageThreeDataTable(ds.Tables("GetLaptopSetupPageThree")))
            End If
            If (Not (ds.Tables("GetLaptopSetupPageTwo")) Is Nothing) Then
                MyBase.Tables.Add(New GetLaptopSetupPageTwoDataTable(ds.Tables("GetLaptopSetupPageTwo")))
            End If
            If (Not (ds.Tables("GetLaptopTermsMessage")) Is Nothing) Then
                MyBase.Tables.Add(New GetLaptopTermsMessageDataTable(ds.Tables("GetLaptopTermsMessage")))
            End If
            If (Not (ds.Tables("GetLastInvoiceView")) Is Nothing) Then
                MyBase.Tables.Add(New GetLastInvoiceViewDataTable(ds.Tables("GetLastInvoiceView")))
            End If
            If (Not (ds.Tables("GetMasterLocation")) Is Nothing) Then
                MyBase.Tables.Add(New GetMasterLocationDataTable(ds.Tables("GetMasterLocation")))
            End If
            If (Not (ds.Tables("GetMeterItems")) Is Nothing) Then
                MyBase.Tables.Add(New GetMeterItemsDataTable(ds.Tables("GetMeterItems")))
            End If
            If (Not (ds.Tables("GetMTDGallonSummary")) Is Nothing) Then
                MyBase.Tables.Add(New GetMTDGallonSummaryDataTable(ds.Tables("GetMTDGallonSummary")))
            End If
            If (Not (ds.Tables("GetPrepaidFuelItems")) Is Nothing) Then
                MyBase.Tables.Add(New GetPrepaidFuelItemsDataTable(ds.Tables("GetPrepaidFuelItems")))
            End If
            If (Not (ds.Tables("GetPriceLevel")) Is Nothing) Then
                MyBase.Tables.Add(New GetPriceLevelDataTable(ds.Tables("GetPriceLevel")))
            End If
            If (Not (ds.Tables("GetProductPrices")) Is Nothing) Then
                MyBase.Tables.Add(New GetProductPricesDataTable(ds.Tables("GetProductPrices")))
            End If
            If (Not (ds.Tables("GetProductPricesView")) Is Nothing) Then
                MyBase.Tables.Add(New GetProductPricesViewDataTable(ds.Tables("GetProductPricesView")))
            End If
            If (Not (ds.Tables("GetRebuildData")) Is Nothing) Then
                MyBase.Tables.Add(New GetRebuildDataDataTable(ds.Tables("GetRebuildData")))
            End If
            If (Not (ds.Tables("GetReceiptPrintDetail")) Is Nothing) Then
                MyBase.Tables.Add(New GetReceiptPrintDetailDataTable(ds.Tables("GetReceiptPrintDetail")))
            End If
            If (Not (ds.Tables("GetRecentCustomerList")) Is Nothing) Then
                MyBase.Tables.Add(New GetRecentCustomerListDataTable(ds.Tables("GetRecentCustomerList")))
            End If
            If (Not (ds.Tables("GetReprintBOLData")) Is Nothing) Then
                MyBase.Tables.Add(New GetReprintBOLDataDataTable(ds.Tables("GetReprintBOLData")))
            End If
            If (Not (ds.Tables("GetReprintBOLList")) Is Nothing) Then
                MyBase.Tables.Add(New GetReprintBOLListDataTable(ds.Tables("GetReprintBOLList")))
            End If
            If (Not (ds.Tables("GetReprintDelDocData")) Is Nothing) Then
                MyBase.Tables.Add(New GetReprintDelDocDataDataTable(ds.Tables("GetReprintDelDocData")))
            End If
            If (Not (ds.Tables("GetReprintDeliveryDocumentList")) Is Nothing) Then
                MyBase.Tables.Add(New GetReprintDeliveryDocumentListDataTable(ds.Tables("GetReprintDeliveryDocumentList")))
            End If
            If (Not (ds.Tables("GetReprintInvoiceData")) Is Nothing) Then
                MyBase.Tables.Add(New GetReprintInvoiceDataDataTable(ds.Tables("GetReprintInvoiceData")))
            End If
            If (Not (ds.Tables("GetReprintInvoiceList")) Is Nothing) Then
                MyBase.Tables.Add(New GetReprintInvoiceListDataTable(ds.Tables("GetReprintInvoiceList")))
            End If
            If (Not (ds.Tables("GetReprintReceiptsData")) Is Nothing) Then
                MyBase.Tables.Add(New GetReprintReceiptsDataDataTable(ds.Tables("GetReprintReceiptsData")))
            End If
            If (Not (ds.Tables("GetReprintReceiptsList")) Is Nothing) Then
                MyBase.Tables.Add(New GetReprintReceiptsListDataTable(ds.Tables("GetReprintReceiptsList")))
            End If
            If (Not (ds.Tables("GetReprintSalesTaxData")) Is Nothing) Then
                MyBase.Tables.Add(New GetReprintSalesTaxDataDataTable(ds.Tables("GetReprintSalesTaxData")))
            End If
            If (Not (ds.Tables("GetReprintTransfersData")) Is Nothing) Then
                MyBase.Tables.Add(New GetReprintTransfersDataDataTable(ds.Tables("GetReprintTransfersData")))
            End If
            If (Not (ds.Tables("GetReprintTransfersList")) Is Nothing) Then
                MyBase.Tables.Add(New GetReprintTransfersListDataTable(ds.Tables("GetReprintTransfersList")))
            End If
            If (Not (ds.Tables("GetReUseFuelTaxes")) Is Nothing) Then
                MyBase.Tables.Add(New GetReUseFuelTaxesDataTable(ds.Tables("GetReUseFuelTaxes")))
            End If
            If (Not (ds.Tables("GetReUseTicket")) Is Nothing) Then
                MyBase.Tables.Add(New GetReUseTicketDataTable(ds.Tables("GetReUseTicket")))
            End If
            If (Not (ds.Tables("GetRouteList")) Is Nothing) Then
                MyBase.Tables.Add(New GetRouteListDataTable(ds.Tables("GetRouteList")))
            End If
            If (Not (ds.Tables("GetRoutePrint")) Is Nothing) Then
                MyBase.Tables.Add(New GetRoutePrintDataTable(ds.Tables("GetRoutePrint")))
            End If
            If (Not (ds.Tables("GetRouteSelectList")) Is Nothing) Then
                MyBase.Tables.Add(New GetRouteSelectListDataTable(ds.Tables("GetRouteSelectList")))
            End If
            If (Not (ds.Tables("GetRoutesLocations")) Is Nothing) Then
                MyBase.Tables.Add(New GetRoutesLocationsDataTable(ds.Tables("GetRoutesLocations")))
            End If
            If (Not (ds.Tables("GetRouteView")) Is Nothing) Then
                MyBase.Tables.Add(New GetRouteViewDataTable(ds.Tables("GetRouteView")))
            End If
            If (Not (ds.Tables("GetRouteViewDS")) Is Nothing) Then
                MyBase.Tables.Add(New GetRouteViewDSDataTable(ds.Tables("GetRouteViewDS")))
            End If
            If (Not (ds.Tables("GetRouteViewNoDS")) Is Nothing) Then
                MyBase.Tables.Add(New GetRouteViewNoDSDataTable(ds.Tables("GetRouteViewNoDS")))
            End If
            If (Not (ds.Tables("GetSaleItemExclusion")) Is Nothing) Then
                MyBase.Tables.Add(New GetSaleItemExclusionDataTable(ds.Tables("GetSaleItemExclusion")))
            End If
            If (Not (ds.Tables("GetSalesJournalGalPrintDetail")) Is Nothing) Then
                MyBase.Tables.Add(New GetSalesJournalGalPrintDetailDataTable(ds.Tables("GetSalesJournalGalPrintDetail")))
            End If
            If (Not (ds.Tables("GetSalesJournalGalPrintRebuild")) Is Nothing) Then
                MyBase.Tables.Add(New GetSalesJournalGalPrintRebuildDataTable(ds.Tables("GetSalesJournalGalPrintRebuild")))
            End If
            If (Not (ds.Tables("GetSalesJournalInventory")) Is Nothing) Then
                MyBase.Tables.Add(New GetSalesJournalInventoryDataTable(ds.Tables("GetSalesJournalInventory")))
            End If
            If (Not (ds.Tables("GetSalesJournalReceiptPrintDetail")) Is Nothing) Then
                MyBase.Tables.Add(New GetSalesJournalReceiptPrintDetailDataTable(ds.Tables("GetSalesJournalReceiptPrintDetail")))
            End If
            If (Not (ds.Tables("GetSalesJournalReceiptPrintRebuild")) Is Nothing) Then
                MyBase.Tables.Add(New GetSalesJournalReceiptPrintRebuildDataTable(ds.Tables("GetSalesJournalReceiptPrintRebuild")))
            End If
            If (Not (ds.Tables("GetSalesJournalRemittancePrintDetail")) Is Nothing) Then
                MyBase.Tables.Add(New GetSalesJournalRemittancePrintDetailDataTable(ds.Tables("GetSalesJournalRemittancePrintDetail")))
            End If
            If (Not (ds.Tables("GetSalesJournalSales")) Is Nothing) Then
                MyBase.Tables.Add(New GetSalesJournalSalesDataTable(ds.Tables("GetSalesJournalSales")))
            End If
            If (Not (ds.Tables("GetSalesJournalSalesGridDetail")) Is Nothing) Then
                MyBase.Tables.Add(New GetSalesJournalSalesGridDetailDataTable(ds.Tables("GetSalesJournalSalesGridDetail")))
            End If
            If (Not (ds.Tables("GetSalesJournalSalesGridRebuild")) Is Nothing) Then
                MyBase.Tables.Add(New GetSalesJournalSalesGridRebuildDataTable(ds.Tables("GetSalesJournalSalesGridRebuild")))
            End If
            If (Not (ds.Tables("GetSalesJournalSalesPrintDetail")) Is Nothing) Then
                MyBase.Tables.Add(New GetSalesJournalSalesPrintDetailDataTable(ds.Tables("GetSalesJournalSalesPrintDetail")))
            End If
            If (Not (ds.Tables("GetSalesJournalSalesPrintRebuild")) Is Nothing) Then
                MyBase.Tables.Add(New GetSalesJournalSalesPrintRebuildDataTable(ds.Tables("GetSalesJournalSalesPrintRebuild")))
            End If
            If (Not (ds.Tables("GetSalesJournalTransfers")) Is Nothing) Then
                MyBase.Tables.Add(New GetSalesJournalTransfersDataTable(ds.Tables("GetSalesJournalTransfers")))
            End If
            If (Not (ds.Tables("GetSalesTaxList")) Is Nothing) Then
                MyBase.Tables.Add(New GetSalesTaxListDataTable(ds.Tables("GetSalesTaxList")))
            End If
            If (Not (ds.Tables("GetSendReceiveData")) Is Nothing) Then
                MyBase.Tables.Add(New GetSendReceiveDataDataTable(ds.Tables("GetSendReceiveData")))
            End If
            If (Not (ds.Tables("GetSendReceiveResultData")) Is Nothing) Then
                MyBase.Tables.Add(New GetSendReceiveResultDataDataTable(ds.Tables("GetSendReceiveResultData")))
            End If
            If (Not (ds.Tables("GetSplitsLocations")) Is Nothing) Then
                MyBase.Tables.Add(New GetSplitsLocationsDataTable(ds.Tables("GetSplitsLocations")))
            End If
            If (Not (ds.Tables("GetStatusCodeItems")) Is Nothing) Then
                MyBase.Tables.Add(New GetStatusCodeItemsDataTable(ds.Tables("GetStatusCodeItems")))
            End If
            If (Not (ds.Tables("GetSubstituteItems")) Is Nothing) Then
                MyBase.Tables.Add(New GetSubstituteItemsDataTable(ds.Tables("GetSubstituteItems")))
            End If
            If (Not (ds.Tables("GetSubstituteSaleItems")) Is Nothing) Then
                MyBase.Tables.Add(New GetSubstituteSaleItemsDataTable(ds.Tables("GetSubstituteSaleItems")))
            End If
            If (Not (ds.Tables("GetSubstituteXRef")) Is Nothing) Then
                MyBase.Tables.Add(New GetSubstituteXRefDataTable(ds.Tables("GetSubstituteXRef")))
            End If
            If (Not (ds.Tables("GetSystemLPItems")) Is Nothing) Then
                MyBase.Tables.Add(New GetSystemLPItemsDataTable(ds.Tables("GetSystemLPItems")))
            End If
            If (Not (ds.Tables("GetSystemSetupPageEight")) Is Nothing) Then
                MyBase.Tables.Add(New GetSystemSetupPageEightDataTable(ds.Tables("GetSystemSetupPageEight")))
            End If
            If (Not (ds.Tables("GetSystemSetupPageFive")) Is Nothing) Then
                MyBase.Tables.Add(New GetSystemSetupPageFiveDataTable(ds.Tables("GetSystemSetupPageFive")))
            End If
            If (Not (ds.Tables("GetSystemSetupPageOne")) Is Nothing) Then
                MyBase.Tables.Add(New GetSystemSetupPageOneDataTable(ds.Tables("GetSystemSetupPageOne")))
            End If
            If (Not (ds.Tables("GetSystemSetupPageSeven")) Is Nothing) Then
                MyBase.Tables.Add(New GetSystemSetupPageSevenDataTable(ds.Tables("GetSystemSetupPageSeven")))
            End If
            If (Not (ds.Tables("GetSystemSetupPageSix")) Is Nothing) Then
                MyBase.Tables.Add(New GetSystemSetupPageSixDataTable(ds.Tables("GetSystemSetupPageSix")))
            End If
            If (Not (ds.Tables("GetSystemSetupPageTwo")) Is Nothing) Then
                MyBase.Tables.Add(New GetSystemSetupPageTwoDataTable(ds.Tables("GetSystemSetupPageTwo")))
            End If
            If (Not (ds.Tables("GetSystemSplPetro")) Is Nothing) Then
                MyBase.Tables.Add(New GetSystemSplPetroDataTable(ds.Tables("GetSystemSplPetro")))
            End If
            If (Not (ds.Tables("GetTankWagonInventory")) Is Nothing) Then
                MyBase.Tables.Add(New GetTankWagonInventoryDataTable(ds.Tables("GetTankWagonInventory")))
            End If
            If (Not (ds.Tables("GetTermsCodesView")) Is Nothing) Then
                MyBase.Tables.Add(New GetTermsCodesViewDataTable(ds.Tables("GetTermsCodesView")))
            End If
            If (Not (ds.Tables("GetTermsList")) Is Nothing) Then
                MyBase.Tables.Add(New GetTermsListDataTable(ds.Tables("GetTermsList")))
            End If
            If (Not (ds.Tables("GetTermsTotalDisplay")) Is Nothing) Then
                MyBase.Tables.Add(New GetTermsTotalDisplayDataTable(ds.Tables("GetTermsTotalDisplay")))
            End If
            If (Not (ds.Tables("GetTicketInventory")) Is Nothing) Then
                MyBase.Tables.Add(New GetTicketInventoryDataTable(ds.Tables("GetTicketInventory")))
            End If
            If (Not (ds.Tables("GetTicketMessage")) Is Nothing) Then
                MyBase.Tables.Add(New GetTicketMessageDataTable(ds.Tables("GetTicketMessage")))
            End If
            If (Not (ds.Tables("GetTranDayMonthInspectionData")) Is Nothing) Then
                MyBase.Tables.Add(New GetTranDayMonthInspectionDataDataTable(ds.Tables("GetTranDayMonthInspectionData")))
            End If
            If (Not (ds.Tables("GetTransfersPrintDetail")) Is Nothing) Then
                MyBase.Tables.Add(New GetTransfersPrintDetailDataTable(ds.Tables("GetTransfersPrintDetail")))
            End If
            If (Not (ds.Tables("GetVehicleInspectionData")) Is Nothing) Then
                MyBase.Tables.Add(New GetVehicleInspectionDataDataTable(ds.Tables("GetVehicleInspectionData")))
            End If
            If (Not (ds.Tables("GetVoidDeliveryDocumentList")) Is Nothing) Then
                MyBase.Tables.Add(New GetVoidDeliveryDocumentListDataTable(ds.Tables("GetVoidDeliveryDocumentList")))
            End If
            If (Not (ds.Tables("GetVoidInvoiceList")) Is Nothing) Then
                MyBase.Tables.Add(New GetVoidInvoiceListDataTable(ds.Tables("GetVoidInvoiceList")))
            End If
            If (Not (ds.Tables("GetVoidReceiptsList")) Is Nothing) Then
                MyBase.Tables.Add(New GetVoidReceiptsListDataTable(ds.Tables("GetVoidReceiptsList")))
            End If
            If (Not (ds.Tables("GetVoidTransfersList")) Is Nothing) Then
                MyBase.Tables.Add(New GetVoidTransfersListDataTable(ds.Tables("GetVoidTransfersList")))
            End If
            If (Not (ds.Tables("UpdateMTDGallonData")) Is Nothing) Then
                MyBase.Tables.Add(New UpdateMTDGallonDataDataTable(ds.Tables("UpdateMTDGallonData")))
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
    
End Class
