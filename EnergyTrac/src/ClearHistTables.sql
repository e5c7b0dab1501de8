-- Clear Test Transaction (ClearET): empties the transaction tables of the driver, the tickets,
-- receipts, transfers, bills of lading and meter records. The master tables of the office and the
-- settings stay. ClearET runs each statement of this file in turn.
DELETE FROM tblDrvBillingDetail;
DELETE FROM tblDrvBillingHeader;
DELETE FROM tblDrvSalesTax;
DELETE FROM tblDrvSalesDiscount;
DELETE FROM tblDrvTicketComments;
DELETE FROM tblDrvDelDocDetail;
DELETE FROM tblDrvDelDocHeader;
DELETE FROM tblDrvDelDocTaxes;
DELETE FROM tblDrvDelDocSplits;
DELETE FROM tblDrvReceipts;
DELETE FROM tblDrvTransfers;
DELETE FROM tblDrvItemCrossReference;
DELETE FROM tblBillOfLadingDetail;
DELETE FROM tblBillOfLading;
DELETE FROM tblMeterRecord;
DELETE FROM tblTicketNumbers
