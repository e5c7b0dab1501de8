-- ET2000TS: the procedures RenroRia (clsInvoice, clsConfiguration) and QueriesTableAdapter call
-- that no menu's job wrote (issue 23): re-used tickets, print details, sales tax accounts,
-- metered invoice lines, ticket comments, voided invoices, invoice count, version number.
USE ET2000TS;
DELIMITER //

-- A ticket's invoice lines with its customer's name, to be used again (GetReUseTicket).
CREATE OR REPLACE PROCEDURE GetReUseTicket(IN chrTicketID CHAR(9))
BEGIN
  SELECT d.ticket_no, d.patr_no, d.tank_no, d.sdate, d.amount, d.quantity, d.unit_price, d.uom, d.description,
         d.tankfull, d.rec_type, d.loc_no, d.pay_type, d.disc_pu, d.term_code, d.sales_acct, d.item_no, d.card_no,
         d.discdesc1, d.discpu1, d.discamt1, d.discdesc2, d.discpu2, d.discamt2, d.discdesc3, d.discpu3, d.discamt3,
         d.discavail, d.s_loc, d.s_lot, d.detlortax, d.legend, d.trm_desc, d.ppdapplied, d.void, d.transmitd, d.pb_key,
         d.sales_tax_id, d.fuel_tax_id, d.chrStatusCode, d.chrComment, d.chrFullType, d.dblSalesTaxRate,
         TRIM(CONCAT_WS(' ', TRIM(c.fname), TRIM(c.lname))) AS CustomerName
  FROM tblDrvBillingDetail d LEFT JOIN tblMstCustomer c ON c.cust_id = d.patr_no
  WHERE d.ticket_no = chrTicketID
  ORDER BY d.intKey;
END //

-- A ticket's fuel tax lines (the tax lines with a fuel tax code), to be used again.
CREATE OR REPLACE PROCEDURE GetReUseFuelTaxes(IN chrTicketID CHAR(9))
BEGIN
  SELECT f.ticket_no, f.patr_no, f.tank_no, f.sdate, f.amount, f.quantity, f.unit_price, f.uom, f.description,
         f.tankfull, f.rec_type, f.loc_no, f.pay_type, f.disc_pu, f.term_code, f.sales_acct, f.item_no, f.card_no,
         f.discdesc1, f.discpu1, f.discamt1, f.discdesc2, f.discpu2, f.discamt2, f.discdesc3, f.discpu3, f.discamt3,
         f.discavail, f.s_loc, f.s_lot, f.detlortax, f.legend, f.trm_desc, f.ppdapplied, f.void, f.transmitd, f.pb_key,
         f.sales_tax_id, f.fuel_tax_id, f.chrStatusCode, f.chrComment, f.chrFullType, f.dblSalesTaxRate
  FROM tblDrvSalesTax f
  WHERE f.ticket_no = chrTicketID AND IFNULL(TRIM(f.fuel_tax_id), '') <> ''
  ORDER BY f.intKey;
END //

-- How many split rows (customers sharing a lot) a ticket has.
CREATE OR REPLACE PROCEDURE GetReuseSplitData(IN chrTicketID CHAR(9), OUT intRecordCount INT)
BEGIN
  SELECT COUNT(*) INTO intRecordCount FROM tblDrvDelDocSplits s WHERE s.ticket_no = chrTicketID;
END //

-- A sales tax code's rate.
CREATE OR REPLACE PROCEDURE GetReuseSalesTaxData(IN chrSalesTaxID CHAR(2), OUT decSalesTax DECIMAL(11,7))
BEGIN
  SET decSalesTax = 0;
  SELECT IFNULL(s.decRate, 0) INTO decSalesTax FROM tblMstSalesTax s WHERE s.chrSalesTaxID = chrSalesTaxID LIMIT 1;
END //

-- The sales tax account and county of a state, county and city: the row of that city first, then
-- the county's own row (no city), then the state's (no county).
CREATE OR REPLACE PROCEDURE GetSalesTaxAccount(IN chrState CHAR(2), IN chrCountyIn CHAR(20), IN chrCityIn VARCHAR(25),
    OUT chrAcct VARCHAR(13), OUT chrCounty VARCHAR(20))
BEGIN
  SET chrAcct = '', chrCounty = '';
  SELECT IFNULL(TRIM(s.chrAcct), ''), IFNULL(TRIM(s.chrCounty), '') INTO chrAcct, chrCounty
  FROM tblMstSalesTax s
  WHERE s.chrState = chrState
    AND (TRIM(IFNULL(s.chrCounty, '')) = '' OR s.chrCounty = chrCountyIn)
    AND (TRIM(IFNULL(s.chrCity, '')) = '' OR s.chrCity = chrCityIn)
  ORDER BY (s.chrCity = chrCityIn) DESC, (s.chrCounty = chrCountyIn) DESC, s.chrSalesTaxID
  LIMIT 1;
END //

-- The printed invoice's rows (RenroRia's GetInvoicePrintDetail): those the invoice report prints.
CREATE OR REPLACE PROCEDURE GetInvoicePrintDetail(IN chrDriverID CHAR(3), IN chrDriverName CHAR(35), IN chrTicketNo CHAR(9),
    IN chrCommentType CHAR(3), IN chrCoopName CHAR(35), IN chrCoopAddr1 CHAR(35), IN chrCoopAddr2 CHAR(35),
    IN chrBillingTime CHAR(5), IN chrCustomerID CHAR(10), IN decInvoiceSubTotal DECIMAL(14,4), IN decSalesTaxOn DECIMAL(14,4),
    IN decSalesTax DECIMAL(14,4), IN decInvoiceTotal DECIMAL(14,4), IN bitShowTank BOOLEAN, IN chrFirstInvoiceNumber CHAR(9))
BEGIN
  CALL GetInvoicePrintDetailXR(chrDriverID, chrDriverName, chrTicketNo, chrCoopName, chrCoopAddr1, chrCoopAddr2,
      chrBillingTime, chrCustomerID, decInvoiceSubTotal, decSalesTaxOn, decSalesTax, decInvoiceTotal, bitShowTank,
      chrCommentType, chrFirstInvoiceNumber);
END //

-- The printed delivery document's rows (RenroRia's GetDelDocPrintDetail): those its report prints.
CREATE OR REPLACE PROCEDURE GetDelDocPrintDetail(IN chrDriverID CHAR(3), IN chrDriverName CHAR(35), IN chrTicketNo CHAR(9),
    IN chrCommentType CHAR(3), IN chrPrintExtendedPrice CHAR(1), IN chrCoopName CHAR(35), IN chrCoopAddr1 CHAR(35),
    IN chrCoopAddr2 CHAR(35), IN chrBillingTime CHAR(5), IN chrCustomerID CHAR(10), IN decInvoiceSubTotal DECIMAL(14,2),
    IN decSalesTaxOn DECIMAL(14,2), IN decSalesTax DECIMAL(14,2), IN decInvoiceTotal DECIMAL(14,2), IN bitShowTank BOOLEAN,
    IN chrFirstInvoiceNumber CHAR(9), IN chrPrintFuelTaxes CHAR(1))
BEGIN
  CALL GetDelDocPrintDetailxr(chrDriverID, chrDriverName, chrTicketNo, chrCoopName, chrCoopAddr1, chrCoopAddr2,
      chrBillingTime, chrCustomerID, decInvoiceSubTotal, decSalesTaxOn, decSalesTax, decInvoiceTotal, bitShowTank,
      chrCommentType, chrPrintExtendedPrice, chrFirstInvoiceNumber, chrPrintFuelTaxes);
END //

-- An invoice line as InsertInvoiceDetail writes it, and the meter reading it was delivered
-- through (meter 1, and meter 2's end reading when one was used) as an INV meter record.
CREATE OR REPLACE PROCEDURE InsertInvoiceDetailwithMeter(
    IN chrTicketID CHAR(9), IN decTankNo CHAR(4), IN dtBillingDate DATETIME, IN decAmount DECIMAL(14,4),
    IN decQuantity DECIMAL(14,4), IN decUnitPrice DECIMAL(14,4), IN chrUOM CHAR(10), IN chrDescription CHAR(30),
    IN decTankFull DECIMAL(14,4), IN chrRecType CHAR(1), IN chrDriverID CHAR(3), IN chrPayType CHAR(4),
    IN decDiscountPU DECIMAL(14,4), IN chrTermCode CHAR(2), IN chrSalesAcct CHAR(13), IN chrItemID CHAR(15),
    IN chrCardNo CHAR(19), IN chrDiscountDesc1 CHAR(35), IN decDiscountPU1 DECIMAL(14,4), IN decDiscountAmount1 DECIMAL(14,4),
    IN chrDiscountDesc2 CHAR(35), IN decDiscountPU2 DECIMAL(14,4), IN decDiscountAmount2 DECIMAL(14,4),
    IN chrDiscountDesc3 CHAR(35), IN decDiscountPU3 DECIMAL(14,4), IN decDiscountAmount3 DECIMAL(14,4),
    IN decDiscAvail DECIMAL(14,4), IN chrSplitLocation CHAR(3), IN chrSplitLot CHAR(5), IN chrDetOrTax CHAR(1),
    IN chrLegend CHAR(2), IN chrTermsDesc CHAR(25), IN decPpdApplied DECIMAL(14,4), IN bitVoid BOOLEAN,
    IN bitTransmited BOOLEAN, IN chrDiscountAcct CHAR(5), IN chrSalesTaxAcct CHAR(5), IN decAmountTaxed DECIMAL(14,4),
    IN chrSalesTaxID CHAR(5), IN chrFuelTaxID CHAR(2), IN intPBKey INT, IN chrStatusCode CHAR(1), IN chrComment CHAR(30),
    IN chrFullType CHAR(1), IN dblSalesTaxRate DECIMAL(14,6), IN chrCustomerID CHAR(10),
    IN MeterRecordDate DATETIME, IN ticketNum VARCHAR(15), IN MeterUsedInID CHAR(50), IN StartGallons DECIMAL(14,2),
    IN EndGallons DECIMAL(14,2), IN TotalizerRegister DECIMAL(14,2), IN MeterSaleTicket CHAR(100),
    IN MeterTruckNumber CHAR(10), IN MeterDriverNumber CHAR(15), IN MeterNumber INT, IN MeterRecordTime CHAR(10),
    IN EndGallons2 DECIMAL(14,2), IN TotalizerRegister2 DECIMAL(14,2), IN MeterSaleTicket2 VARCHAR(50),
    IN MeterProduct1 CHAR(100), IN MeterProduct2 CHAR(100))
BEGIN
  CALL InsertInvoiceDetail(chrTicketID, decTankNo, dtBillingDate, decAmount, decQuantity, decUnitPrice, chrUOM,
      chrDescription, decTankFull, chrRecType, chrDriverID, chrPayType, decDiscountPU, chrTermCode, chrSalesAcct,
      chrItemID, chrCardNo, chrDiscountDesc1, decDiscountPU1, decDiscountAmount1, chrDiscountDesc2, decDiscountPU2,
      decDiscountAmount2, chrDiscountDesc3, decDiscountPU3, decDiscountAmount3, decDiscAvail, chrSplitLocation,
      chrSplitLot, chrDetOrTax, chrLegend, chrTermsDesc, decPpdApplied, bitVoid, bitTransmited, chrDiscountAcct,
      chrSalesTaxAcct, decAmountTaxed, chrSalesTaxID, chrFuelTaxID, intPBKey, chrStatusCode, chrComment, chrFullType,
      dblSalesTaxRate, chrCustomerID);
  INSERT INTO tblMeterRecord (MeterRecordDate, meterRecordTime, StartGallons, EndGallons, TotalizerRegister,
      MeterSaleTicket, MeterTruckNumber, MeterDriverNumber, MeterNumber, MeterUsedInID, ItemID, Type, TicketNo,
      EndGallons2, TotalizerRegister2, MeterSaleTicket2, MeterProduct1, MeterProduct2, dtCurrentDate)
  VALUES (MeterRecordDate, MeterRecordTime, StartGallons, EndGallons, TotalizerRegister, MeterSaleTicket,
      MeterTruckNumber, MeterDriverNumber, MeterNumber, MeterUsedInID, chrItemID, 'INV', ticketNum, EndGallons2,
      TotalizerRegister2, MeterSaleTicket2, MeterProduct1, MeterProduct2, NOW());
END //

-- The comment of a type on a ticket (blank when none), with its row; the billing date narrows it
-- when given.
CREATE OR REPLACE PROCEDURE GetTicketComment(IN chrCommentType CHAR(3), INOUT chrTicketComment VARCHAR(240),
    IN chrTicketNo CHAR(9), IN dtBillingDate DATETIME)
BEGIN
  SET chrTicketComment = '';
  SELECT IFNULL(t.chrComment, '') INTO chrTicketComment FROM tblDrvTicketComments t
  WHERE t.ticket_no = chrTicketNo AND t.chrCommentType = chrCommentType
    AND (dtBillingDate IS NULL OR DATE(t.dtBillingDate) = DATE(dtBillingDate)) LIMIT 1;
  SELECT t.ticket_no, t.chrCommentType, t.chrComment, t.dtBillingDate FROM tblDrvTicketComments t
  WHERE t.ticket_no = chrTicketNo AND t.chrCommentType = chrCommentType
    AND (dtBillingDate IS NULL OR DATE(t.dtBillingDate) = DATE(dtBillingDate));
END //

-- The voided invoices among a list of tickets (ticket numbers separated by commas, quoted or not).
CREATE OR REPLACE PROCEDURE GetVoidedInvoices(IN chrTicketList VARCHAR(8000))
BEGIN
  SELECT h.ticket_no, h.patr_no, h.bdate, h.amount, h.tax_amount
  FROM tblDrvBillingHeader h
  WHERE h.void = 1
    AND FIND_IN_SET(TRIM(h.ticket_no), REPLACE(REPLACE(chrTicketList, '''', ''), ' ', '')) > 0
  ORDER BY h.ticket_no;
END //

-- How many invoices (ticket headers) the truck holds.
CREATE OR REPLACE PROCEDURE CheckInvoiceCount(OUT intInvoiceCount INT)
BEGIN
  SELECT COUNT(*) INTO intInvoiceCount FROM tblDrvBillingHeader;
END //

-- Sets the version setting (versionnumber) to the version these procedures belong to. An update
-- script carries its own copy of this procedure; File Transfer reads the version from its
-- "Set chrParamValue =" line, which therefore holds only the quoted version.
CREATE OR REPLACE PROCEDURE UpdateVersionNumber()
BEGIN
  UPDATE tblMstConfig
  Set chrParamValue = '2.1.6'
  WHERE chrID = 'versionnumber';
END //

DELIMITER ;
