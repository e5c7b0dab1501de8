-- ET2000TS: the procedures RenroRia, the report TableAdapters and QueriesTableAdapter call that no
-- menu's job wrote, named and shaped as their callers send and read them:
-- clsInvoice (tanks, splits, bookings, item flags, re-used tickets, print details, metered lines),
-- clsConfiguration, clsCustomer, clsDisplayFile, clsBeginDayProcedure, clsFileTransfer, the daily
-- report TableAdapters and QueriesTableAdapter's transfer amounts and voided invoices.
USE ET2000TS;
DELIMITER //

-- The customer's tanks, as the route columns name them (dmpat customer, dmtank tank, dmtsze
-- size, dmcomm product, dmdesc description). The tanks are the same for every host (chrSummit).
CREATE OR REPLACE PROCEDURE GetCustomerTankList(IN chrCustID CHAR(10), IN chrDriverID CHAR(3), IN chrSummit CHAR(1))
BEGIN
  SELECT t.cust_id AS dmpat, t.tank_no AS dmtank, t.tank_size AS dmtsze, t.item_no AS dmcomm,
         IFNULL(t.tank_desc, i.indesc) AS dmdesc, t.serial_no, t.deladdr1, t.deladdr2, t.delcity, t.delstate, t.delzip,
         t.specinstructions, t.last_del_date, t.last_del_gals, t.kfactor, t.tax
  FROM tblMstCustomerTank t LEFT JOIN tblMstItemMaster1 i ON i.initm = t.item_no
  WHERE t.cust_id = chrCustID
  ORDER BY t.tank_no;
END //

-- The lots the customer shares: one row each, with the customer's percent, how many customers
-- share the lot and their percents' total.
CREATE OR REPLACE PROCEDURE GetCustomerSplitsInfo(IN chrCustomerID CHAR(10), IN chrDriverID CHAR(3))
BEGIN
  SELECT s.splot, s.sploc, s.spprct, IFNULL(s.spbook, 'N') AS spbook, s.spcomm,
         (SELECT COUNT(*) FROM tblMstSplits x WHERE x.splot = s.splot AND x.sploc = s.sploc) AS intCustomers,
         (SELECT IFNULL(SUM(x.spprct), 0) FROM tblMstSplits x WHERE x.splot = s.splot AND x.sploc = s.sploc) AS decTotalPercent
  FROM tblMstSplits s
  WHERE s.spcust = chrCustomerID
  ORDER BY s.splot, s.sploc;
END //

-- The customers sharing one of the customer's lots, with their percent and name (none when the
-- customer is not in the lot); chrSelected, chrTicketNumber and chrTranType start blank for the
-- split invoices the caller marks.
CREATE OR REPLACE PROCEDURE GetCustomerSplitsByLot(IN chrLotID CHAR(10), IN chrCustomerID CHAR(10))
BEGIN
  SELECT s.splot, s.spcust, s.sploc, s.spprct, TRIM(CONCAT_WS(' ', TRIM(c.fname), TRIM(c.lname))) AS chrName,
         'N' AS chrSelected, '' AS chrTicketNumber, '' AS chrTranType,
         CONCAT(TRIM(s.spcust), ' ', TRIM(CONCAT_WS(' ', TRIM(c.fname), TRIM(c.lname)))) AS chrNameID
  FROM tblMstSplits s LEFT JOIN tblMstCustomer c ON c.cust_id = s.spcust
  WHERE s.splot = chrLotID
    AND EXISTS (SELECT 1 FROM tblMstSplits x WHERE x.splot = s.splot AND x.sploc = s.sploc AND x.spcust = chrCustomerID)
  ORDER BY s.spcust;
END //

-- How many bookings the customer has open (not expired), as one digit (9 for nine or more).
CREATE OR REPLACE PROCEDURE CheckBookingCutomer(IN chrCustomerNumber VARCHAR(50), OUT chrNumberofCustomer VARCHAR(1))
BEGIN
  SELECT CAST(LEAST(COUNT(*), 9) AS CHAR) INTO chrNumberofCustomer FROM tblMstBookings b
  WHERE b.cust_id = chrCustomerNumber AND (b.dtExpires IS NULL OR b.dtExpires >= CURDATE());
END //

-- The name of a sales tax state (GetSalesStateName); NULL for a state no sales tax has.
CREATE OR REPLACE PROCEDURE GetInvoiceSalesTaxList(IN chrStateCode VARCHAR(50), OUT chrStateName VARCHAR(200))
BEGIN
  SET chrStateName = NULL;
  SELECT TRIM(s.chrStateName) INTO chrStateName FROM tblMstSalesTax s
  WHERE s.chrState = chrStateCode AND s.chrStateName IS NOT NULL ORDER BY s.chrSalesTaxID LIMIT 1;
END //

-- Whether the item is filled by percent (P) rather than by gallons, with the item's row.
CREATE OR REPLACE PROCEDURE GetPercentOrGal(IN chrItemID VARCHAR(100), OUT bitConfirm BOOLEAN)
BEGIN
  SET bitConfirm = 0;
  SELECT IFNULL(i.chrPercentOrGal, '') = 'P' INTO bitConfirm FROM tblMstItemMaster1 i WHERE i.initm = chrItemID;
  SELECT i.initm, i.indesc, i.chrPercentOrGal FROM tblMstItemMaster1 i WHERE i.initm = chrItemID;
END //

-- Whether the item carries prepaid sales tax (Y/N), with the item's row.
CREATE OR REPLACE PROCEDURE GetPrepaidSalesTaxItem(IN chrItemID CHAR(15), OUT chrReturnValue CHAR(1))
BEGIN
  SET chrReturnValue = 'N';
  SELECT IFNULL(NULLIF(TRIM(i.chrPrepaidSalesTax), ''), 'N') INTO chrReturnValue FROM tblMstItemMaster1 i WHERE i.initm = chrItemID;
  SELECT i.initm, i.indesc, i.chrPrepaidSalesTax FROM tblMstItemMaster1 i WHERE i.initm = chrItemID;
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

-- The customer status codes.
CREATE OR REPLACE PROCEDURE GetStatusCodeItems()
BEGIN
  SELECT s.chrID, s.chrDesc FROM tblMstStatusCodes s ORDER BY s.chrID;
END //

-- The packaged (non-bulk) items on the driver's truck, with their quantity.
CREATE OR REPLACE PROCEDURE GetTicketInventory(IN chrDriverID CHAR(3))
BEGIN
  SELECT v.chrItemID, v.decQuantity, IFNULL(i.indesc, v.chrItemDesc) AS chrItemDesc
  FROM tblItemInventory v LEFT JOIN tblMstItemMaster1 i ON i.initm = v.chrItemID
  WHERE v.chrDriverID = chrDriverID ORDER BY v.chrItemID;
END //

-- Puts an item on the driver's truck (quantity 0) when it is not there yet.
CREATE OR REPLACE PROCEDURE InsertInventoryItem(IN chrDriverID CHAR(10), IN chrItemID CHAR(15))
BEGIN
  INSERT IGNORE INTO tblItemInventory (chrDriverID, chrItemID, chrItemDesc, decQuantity)
  SELECT chrDriverID, chrItemID, (SELECT i.indesc FROM tblMstItemMaster1 i WHERE i.initm = chrItemID), 0;
END //

-- How many tank wagon inventory rows the driver has for the item (usually 0 or 1).
CREATE OR REPLACE PROCEDURE CheckInventoryItem(IN chrDriverID CHAR(30), IN chrItemId CHAR(30), OUT intInventoryCount INT)
BEGIN
  SELECT COUNT(*) INTO intInventoryCount FROM tblTankInventory t
  WHERE t.chrDriverID = chrDriverID AND t.item_no = chrItemId;
END //

-- Records the item sold in place of another on a ticket.
CREATE OR REPLACE PROCEDURE InsertItemCrossReference(IN chrSoldItem CHAR(15), IN chrSubstituteItem CHAR(15),
    IN dtBillingDate DATETIME, IN chrTicketID CHAR(9))
BEGIN
  INSERT INTO tblDrvItemCrossReference (chrSoldItem, chrSubstituteItem, dtBillingDate, chrTicketID)
  VALUES (chrSoldItem, chrSubstituteItem, dtBillingDate, chrTicketID);
END //

-- The item's sales account and unit of measure (blank when the item is unknown).
CREATE OR REPLACE PROCEDURE GetSalesAccount(IN chrDriverID CHAR(3), IN chrItemID CHAR(15), OUT chrSalesAcct CHAR(13),
    OUT chrUOM CHAR(10))
BEGIN
  SET chrSalesAcct = '', chrUOM = '';
  SELECT IFNULL(i.salact, ''), IFNULL(i.uom, '') INTO chrSalesAcct, chrUOM FROM tblMstItemMaster1 i WHERE i.initm = chrItemID;
END //

-- The terms of the items sold on a sales account (the first item's, blank when none has one).
CREATE OR REPLACE PROCEDURE GetAG21Terms(IN chrSalesAcct CHAR(13), OUT chrReturnValue CHAR(2))
BEGIN
  SET chrReturnValue = '';
  SELECT i.trm INTO chrReturnValue FROM tblMstItemMaster1 i
  WHERE i.salact = chrSalesAcct AND IFNULL(TRIM(i.trm), '') <> '' ORDER BY i.initm LIMIT 1;
END //

-- How many rows link the item to the meter (0 or 1).
CREATE OR REPLACE PROCEDURE CheckItemproductcode(IN Inv_Item CHAR(20), IN meterno INT, OUT intRecordCount INT)
BEGIN
  SELECT COUNT(*) INTO intRecordCount FROM tblMeterProductCode m WHERE m.Inv_Item = Inv_Item AND m.meterno = meterno;
END //

-- Writes the item's product code on a meter.
CREATE OR REPLACE PROCEDURE InsertItemdetails(IN Inv_Item CHAR(20), IN meterno INT, IN Meter_Product_Code CHAR(20))
BEGIN
  INSERT INTO tblMeterProductCode (Inv_Item, meterno, Meter_Product_Code) VALUES (Inv_Item, meterno, Meter_Product_Code);
END //

-- How many of the special petroleum item settings (special_petro_item1..12) name the item.
CREATE OR REPLACE PROCEDURE GetSpecialPetroItem(IN chrItemID CHAR(10), OUT intSPCount INT)
BEGIN
  SELECT COUNT(*) INTO intSPCount FROM tblMstConfig m
  WHERE m.chrID LIKE 'special\_petro\_item%' AND TRIM(m.chrParamValue) <> '' AND TRIM(m.chrParamValue) = TRIM(chrItemID);
END //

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

-- ---- Customers (clsCustomer) ----

-- The customer search narrowed: the customers the criteria finds (number or name, as
-- GetCustomerList), of customer numbers beginning with Cust_Id when it is not 0, and whose
-- name or address holds FilterCriteria when one is given.
CREATE OR REPLACE PROCEDURE GetCustomerListByCust_IdFilter(IN chrCriteria CHAR(100), IN Cust_Id INT, IN FilterCriteria CHAR(100))
BEGIN
  SELECT '' AS SelectId, c.cust_id,
         TRIM(CONCAT_WS(' ', TRIM(c.fname), TRIM(c.lname))) AS `Customer Name`,
         c.addr1, c.city, c.state
  FROM tblMstCustomer c
  WHERE (c.cust_id LIKE CONCAT('%', TRIM(IFNULL(chrCriteria, '')), '%')
         OR CONCAT_WS(' ', TRIM(c.fname), TRIM(c.lname)) LIKE CONCAT('%', TRIM(IFNULL(chrCriteria, '')), '%')
         OR CONCAT_WS(' ', TRIM(c.lname), TRIM(c.fname)) LIKE CONCAT('%', TRIM(IFNULL(chrCriteria, '')), '%'))
    AND (IFNULL(Cust_Id, 0) = 0 OR TRIM(c.cust_id) LIKE CONCAT(Cust_Id, '%'))
    AND (TRIM(IFNULL(FilterCriteria, '')) = ''
         OR CONCAT_WS(' ', c.fname, c.lname, c.addr1, c.addr2, c.city, c.state, c.zip) LIKE CONCAT('%', TRIM(FilterCriteria), '%'))
  ORDER BY c.lname, c.fname;
END //

-- The customer's tickets (history by ticket): one row a ticket with its date, type, lines and total.
CREATE OR REPLACE PROCEDURE GetCustomerSalesViewTicket(IN chrCustomerID CHAR(15))
BEGIN
  SELECT h.ticket_no AS `Ticket #`, DATE_FORMAT(h.bdate, '%m/%d/%Y') AS `Date`, h.tran_type AS `Type`,
         (SELECT COUNT(*) FROM tblDrvBillingDetail d WHERE d.ticket_no = h.ticket_no AND IFNULL(d.detlortax, 'D') <> 'T') AS `Lines`,
         h.amount AS Total, IF(h.void, 'Y', 'N') AS Void
  FROM tblDrvBillingHeader h WHERE h.patr_no = chrCustomerID
  ORDER BY h.bdate DESC, h.ticket_no DESC;
END //

-- ---- Driver confirmation (clsInvoice) ----

-- A driver number is confirmed when it is the truck's own driver (tblMstConfig loc_no) or a
-- location received from the office; the name is that driver's (loc_name) or location's.
CREATE OR REPLACE PROCEDURE GetDriverConfirmation(IN chrDriverID CHAR(3), OUT chrDriverName CHAR(30), OUT bitConfirm BOOLEAN)
BEGIN
  SET chrDriverName = NULL, bitConfirm = 0;
  IF TRIM(IFNULL(chrDriverID, '')) <> '' THEN
    SELECT LEFT(IFNULL((SELECT chrParamValue FROM tblMstConfig WHERE chrID = 'loc_name'), ''), 30), 1 INTO chrDriverName, bitConfirm
    FROM tblMstConfig WHERE chrID = 'loc_no' AND TRIM(chrParamValue) = TRIM(chrDriverID);
    IF NOT bitConfirm THEN
      SELECT l.bpname, 1 INTO chrDriverName, bitConfirm FROM tblMstLocation l WHERE l.bp_no = chrDriverID LIMIT 1;
    END IF;
  END IF;
END //

-- ---- Display files (clsDisplayFile) and the last used locations ----

-- Who is exempt from which fuel tax on which item.
CREATE OR REPLACE PROCEDURE GetFuelTaxExemptView()
BEGIN
  SELECT CONCAT(TRIM(e.patr_no), ' ', TRIM(CONCAT_WS(' ', TRIM(c.fname), TRIM(c.lname)))) AS Name,
         TRIM(CONCAT(TRIM(e.item_no), ' ', IFNULL(TRIM(i.indesc), ''))) AS Item,
         TRIM(CONCAT(TRIM(e.state), ' ', TRIM(e.tax_no), ' ', IFNULL(TRIM(t.chrDescription), ''))) AS `Tax Desc`
  FROM tblMstFuelTaxExempt e
  LEFT JOIN tblMstCustomer c ON c.cust_id = e.patr_no
  LEFT JOIN tblMstItemMaster1 i ON i.initm = e.item_no
  LEFT JOIN tblMstFuelTax t ON t.chrFuelTaxID = e.tax_no
  ORDER BY c.lname, c.fname, e.patr_no, e.item_no, e.state, e.tax_no;
END //

-- The location last picked on each view is kept in the settings the configuration reads back
-- (bookings_location, splits_location, routes_location).
CREATE OR REPLACE PROCEDURE UpdateLastUsedBookingsLocation(IN chrLastUsedBookingsLocation CHAR(3))
BEGIN
  UPDATE tblMstConfig SET chrParamValue = chrLastUsedBookingsLocation WHERE chrID = 'bookings_location';
END //

CREATE OR REPLACE PROCEDURE UpdateLastUsedSplitsLocation(IN chrLastUsedSplitsLocation CHAR(3))
BEGIN
  UPDATE tblMstConfig SET chrParamValue = chrLastUsedSplitsLocation WHERE chrID = 'splits_location';
END //

CREATE OR REPLACE PROCEDURE UpdateLastUsedRoutesLocation(IN chrLocNo CHAR(3))
BEGIN
  UPDATE tblMstConfig SET chrParamValue = chrLocNo WHERE chrID = 'routes_location';
END //

-- ---- Route selection (clsBeginDayProcedure) ----

-- The stops a route selection takes: the same WHERE pieces InsertDriverRoutes gets (driver,
-- route type and route lists built by the route selection), from the office's routes.
CREATE OR REPLACE PROCEDURE GetRouteSelection(IN chrDmDriv VARCHAR(500), IN chrDmrTpr VARCHAR(500), IN chrRmRte VARCHAR(500))
BEGIN
  SET @sql = CONCAT('SELECT r.dmdriv, r.dmrtpr, r.rmrte, r.dmrtsq, r.dmpat, ',
                    'TRIM(CONCAT_WS('' '', TRIM(c.fname), TRIM(c.lname))) AS CustomerName, ',
                    'r.dmtank, r.dmtsze, r.dmcomm, r.dmndd, r.ddgal, r.ddwill, r.bp_no ',
                    'FROM tblMstRoutes r LEFT JOIN tblMstCustomer c ON c.cust_id = r.dmpat WHERE ',
                    chrDmDriv, chrDmrTpr, chrRmRte, ' ORDER BY r.dmdriv, r.rmrte, r.dmrtsq, r.dmpat, r.dmtank');
  PREPARE st FROM @sql;
  EXECUTE st;
  DEALLOCATE PREPARE st;
END //

-- The route order and tanks to include last chosen (lastrouteorder, lasttankstoinclude).
CREATE OR REPLACE PROCEDURE UpdateRouteLastUsed(IN chrLastRouteOrder CHAR(1), IN chrLastTanksToInclude CHAR(1))
BEGIN
  UPDATE tblMstConfig SET chrParamValue = chrLastRouteOrder WHERE chrID = 'lastrouteorder';
  UPDATE tblMstConfig SET chrParamValue = chrLastTanksToInclude WHERE chrID = 'lasttankstoinclude';
END //

-- ---- After a receive (clsFileTransfer) ----

-- The customer changes a receive brought take effect on the truck's own lists: a customer the
-- office no longer sends leaves the recent customers and the day's selected routes.
-- (Nothing names a table of changes; this is the plainest reading of the name.)
CREATE OR REPLACE PROCEDURE UpdateCustomerChanges()
BEGIN
  DELETE FROM tblRecentCustomers WHERE cust_id NOT IN (SELECT cust_id FROM tblMstCustomer);
  DELETE FROM tblDriverRoutes WHERE dmpat NOT IN (SELECT cust_id FROM tblMstCustomer);
END //

-- Consolidation (Setup page 6: "Consolidate driver's data in one Department", the department
-- number minor_code, "Consolidate ALL locations (A) or just this Driver (D)"): after a receive the
-- received bookings, splits, special prices and discounts of this driver's location (or of every
-- location, A) are filed under the consolidating department. Nothing else says what it changes;
-- this is the plainest reading of the setting and the name.
CREATE OR REPLACE PROCEDURE SetConsolodation(IN chrDriverID CHAR(3), IN chrMinorCode CHAR(3))
BEGIN
  DECLARE allLoc BOOLEAN DEFAULT (SELECT TRIM(chrParamValue) FROM tblMstConfig WHERE chrID = 'cons_all_or_drivers') = 'A';
  IF TRIM(IFNULL(chrMinorCode, '')) <> '' THEN
    UPDATE IGNORE tblMstBookings SET bp_no = chrMinorCode WHERE (IFNULL(allLoc, 0) OR bp_no = chrDriverID) AND IFNULL(bp_no, '') <> '';
    UPDATE IGNORE tblMstSplits SET sploc = chrMinorCode WHERE (IFNULL(allLoc, 0) OR sploc = chrDriverID) AND sploc <> '';
    UPDATE IGNORE tblMstSpecialPricing SET bp_no = chrMinorCode WHERE (IFNULL(allLoc, 0) OR bp_no = chrDriverID) AND bp_no <> '';
    UPDATE IGNORE tblMstDiscounts SET dsloc = chrMinorCode WHERE (IFNULL(allLoc, 0) OR dsloc = chrDriverID) AND IFNULL(dsloc, '') <> '';
  END IF;
END //

-- ---- Daily reports (ET2000TSDataSetDaily TableAdapters) ----

-- A transfer or line flush as its report prints it: one row a line, with the header fields,
-- the line's columns and the ticket's meter readings (meter 1 and 2, of type chrType).
CREATE OR REPLACE PROCEDURE GetIntDeptTransferPrintDetailXR(IN chrTicketID CHAR(9), IN chrCoopName CHAR(35),
    IN chrCoopAddr1 CHAR(35), IN chrCoopAddr2 CHAR(35), IN dtBillingDate DATETIME, IN chrBillingTime CHAR(5),
    IN chrDriver CHAR(40), IN chrReportTitle CHAR(35), IN chrDriverID CHAR(3), IN chrType CHAR(8))
BEGIN
  SELECT t.ticket_no AS TicketID, DATE(dtBillingDate) AS BillingDate, chrBillingTime AS BillingTime,
         chrCoopName AS CoopName, chrCoopAddr1 AS CoopAddr1, chrCoopAddr2 AS CoopAddr2, chrDriver AS Driver,
         chrReportTitle AS ReportTitle,
         CONCAT(RPAD(RTRIM(t.item_no), 16), RPAD(IFNULL(RTRIM(i.indesc), ''), 31), LPAD(FORMAT(ABS(t.quantity), 2), 14), '  ',
                RPAD(IFNULL(t.from_loc, ''), 6), RPAD(IFNULL(t.to_loc, ''), 6), IFNULL(RTRIM(t.comment), '')) AS DetailLine,
         t.from_loc AS `ORIGINATING LOCATION`, t.to_loc AS `Destination Location`, t.item_no AS ITEM,
         i.indesc AS DESCRIPTION, FORMAT(ABS(t.quantity), 2) AS QUANTITY, t.comment AS COMMENTS,
         FORMAT(ABS(t.quantity), 2) AS `Quantity Transfered`,
         IFNULL((SELECT CONCAT('Start ', FORMAT(IFNULL(m.StartGallons, 0), 1), ' End ', FORMAT(IFNULL(m.EndGallons, 0), 1))
                 FROM tblMeterRecord m WHERE m.TicketNo = t.ticket_no AND m.Type = LEFT(chrType, 3) ORDER BY m.intMeterRecordID LIMIT 1), '') AS MeterStamp1,
         IFNULL((SELECT CONCAT('Start ', FORMAT(IFNULL(m.StartGallons2, 0), 1), ' End ', FORMAT(IFNULL(m.EndGallons2, 0), 1))
                 FROM tblMeterRecord m WHERE m.TicketNo = t.ticket_no AND m.Type = LEFT(chrType, 3) AND IFNULL(m.ItemID2, '') <> '' ORDER BY m.intMeterRecordID LIMIT 1), '') AS MeterStamp2,
         IFNULL((SELECT CONCAT('Totalizer ', FORMAT(IFNULL(m.TotalizerRegister, 0), 1))
                 FROM tblMeterRecord m WHERE m.TicketNo = t.ticket_no AND m.Type = LEFT(chrType, 3) ORDER BY m.intMeterRecordID LIMIT 1), '') AS MeterStamp11,
         IFNULL((SELECT CONCAT('Totalizer ', FORMAT(IFNULL(m.TotalizerRegister2, 0), 1))
                 FROM tblMeterRecord m WHERE m.TicketNo = t.ticket_no AND m.Type = LEFT(chrType, 3) AND IFNULL(m.ItemID2, '') <> '' ORDER BY m.intMeterRecordID LIMIT 1), '') AS MeterStamp21
  FROM tblDrvTransfers t LEFT JOIN tblMstItemMaster1 i ON i.initm = t.item_no
  WHERE t.ticket_no = chrTicketID AND t.void = 0
  ORDER BY t.intKey;
END //

-- The gallons of the month to the billing date, one row an item: sold (on a booking or not),
-- transferred, flushed and their total, with the fuel and the other items' totals; with the
-- day's tank wagon figures of the driver (yesterday's balance, returned, loaded, accounted for,
-- daily loss/gain, opening inventory). Both gallons reports below read it.
CREATE OR REPLACE PROCEDURE GallonSummaryXr(IN chrTitle CHAR(40), IN chrCoopName CHAR(35), IN chrCoopAddr1 CHAR(35),
    IN chrCoopAddr2 CHAR(35), IN dtBillingDate DATETIME, IN chrBillingTime CHAR(5), IN chrDriver CHAR(40), IN chrDriverID CHAR(3),
    IN decBalYesterday DECIMAL(14,4), IN decReturned DECIMAL(14,4), IN decTotalSales DECIMAL(14,4), IN decTotalTransfers DECIMAL(14,4),
    IN decTotalAccountFor DECIMAL(14,4), IN decAmountLoaded DECIMAL(14,4), IN decBalEndOfDay DECIMAL(14,4),
    IN decActualInventory DECIMAL(14,4), IN decOverShort DECIMAL(14,4))
BEGIN
  DECLARE d DATE DEFAULT DATE(IFNULL(dtBillingDate, NOW()));
  DROP TEMPORARY TABLE IF EXISTS tmpGallons;
  CREATE TEMPORARY TABLE tmpGallons AS
    SELECT g.item_no, SUM(g.sales) AS sales, SUM(g.booking) AS booking, SUM(g.moved) AS moved, SUM(g.flush) AS flush
    FROM (SELECT item_no, IF(IFNULL(pb_key, 0) = 0, quantity, 0) AS sales, IF(IFNULL(pb_key, 0) <> 0, quantity, 0) AS booking,
                 0 AS moved, 0 AS flush
          FROM tblDrvBillingDetail
          WHERE void = 0 AND IFNULL(detlortax, 'D') <> 'T' AND item_no IS NOT NULL AND DATE(sdate) BETWEEN DATE_FORMAT(d, '%Y-%m-01') AND d
          UNION ALL
          SELECT item_no, 0, 0, IF(tran_type = 'LFH', 0, ABS(quantity)), IF(tran_type = 'LFH', ABS(quantity), 0)
          FROM tblDrvTransfers
          WHERE void = 0 AND item_no IS NOT NULL AND DATE(tdate) BETWEEN DATE_FORMAT(d, '%Y-%m-01') AND d) g
    GROUP BY g.item_no;
  SELECT CAST(ROW_NUMBER() OVER (ORDER BY g.item_no) AS SIGNED) AS intKey, chrCoopName AS CoopName, chrCoopAddr1 AS CoopAddr1,
         chrCoopAddr2 AS CoopAddr2, d AS BillingDate, chrBillingTime AS BillingTime, chrDriver AS Driver,
         CONCAT(RPAD(g.item_no, 16, ' '), LPAD(FORMAT(g.sales + g.booking + g.moved + g.flush, 2), 14, ' ')) AS DetailLine,
         chrTitle AS Title, g.item_no AS Item, i.indesc AS `Item Desc`,
         IFNULL(v.open_inv, 0) AS BalYesterday, FORMAT(IFNULL(v.returned, 0), 2) AS Returned, FORMAT(IFNULL(v.loaded, 0), 2) AS Loaded,
         FORMAT(IFNULL(v.open_inv, 0) + IFNULL(v.loaded, 0) - IFNULL(v.returned, 0), 2) AS AccountFor, IFNULL(v.daily_lg, 0) AS DailyLG,
         CONCAT('MONTH TO DATE GALLONS ', DATE_FORMAT(d, '%m/01/%Y'), ' - ', DATE_FORMAT(d, '%m/%d/%Y')) AS MtoDSummary,
         g.item_no AS ItemId, i.indesc AS Description, g.sales, g.booking, g.moved AS Transfer, g.flush,
         IF(i.chrFuel = 'Y', 'Fuel', 'Other') AS TotalTo, g.sales + g.booking + g.moved + g.flush AS MtdTotal,
         t.salestotal, t.booktotal, t.transfertotal, t.flushtotal, t.MtdFuelTotal,
         t.nonsalestotal, t.nonbooktotal, t.nontransferstotal, t.nonflushtotal, t.Mtdmisctotal,
         FORMAT(IFNULL(v.open_inv, 0), 2) AS OpenInv,
         decReturned AS TotalReturned, decTotalSales AS TotalSales, decTotalTransfers AS TotalTransfers,
         decTotalAccountFor AS TotalAccountFor, decAmountLoaded AS AmountLoaded, decBalEndOfDay AS BalEndOfDay,
         decActualInventory AS ActualInventory, decOverShort AS OverShort
  FROM tmpGallons g
  LEFT JOIN tblMstItemMaster1 i ON i.initm = g.item_no
  LEFT JOIN tblTankInventory v ON v.chrDriverID = chrDriverID AND v.item_no = g.item_no
  CROSS JOIN (SELECT SUM(IF(f.chrFuel = 'Y', x.sales, 0)) AS salestotal, SUM(IF(f.chrFuel = 'Y', x.booking, 0)) AS booktotal,
                     SUM(IF(f.chrFuel = 'Y', x.moved, 0)) AS transfertotal, SUM(IF(f.chrFuel = 'Y', x.flush, 0)) AS flushtotal,
                     SUM(IF(f.chrFuel = 'Y', x.sales + x.booking + x.moved + x.flush, 0)) AS MtdFuelTotal,
                     SUM(IF(f.chrFuel = 'Y', 0, x.sales)) AS nonsalestotal, SUM(IF(f.chrFuel = 'Y', 0, x.booking)) AS nonbooktotal,
                     SUM(IF(f.chrFuel = 'Y', 0, x.moved)) AS nontransferstotal, SUM(IF(f.chrFuel = 'Y', 0, x.flush)) AS nonflushtotal,
                     SUM(IF(f.chrFuel = 'Y', 0, x.sales + x.booking + x.moved + x.flush)) AS Mtdmisctotal
              FROM tmpGallons x LEFT JOIN tblMstItemMaster1 f ON f.initm = x.item_no) t
  ORDER BY g.item_no;
  DROP TEMPORARY TABLE tmpGallons;
END //

CREATE OR REPLACE PROCEDURE GetMTDGallonSummaryXr(IN chrCoopName CHAR(35), IN chrCoopAddr1 CHAR(35), IN chrCoopAddr2 CHAR(35),
    IN dtBillingDate DATETIME, IN chrBillingTime CHAR(5), IN chrDriver CHAR(40), IN chrDriverID CHAR(3),
    IN decBalYesterday DECIMAL(14,4), IN decReturned DECIMAL(14,4), IN decTotalSales DECIMAL(14,4), IN decTotalTransfers DECIMAL(14,4),
    IN decTotalAccountFor DECIMAL(14,4), IN decAmountLoaded DECIMAL(14,4), IN decBalEndOfDay DECIMAL(14,4),
    IN decActualInventory DECIMAL(14,4), IN decOverShort DECIMAL(14,4), IN dtSystemDate DATETIME, IN bitNewReport BOOLEAN, IN intKey INT)
BEGIN
  CALL GallonSummaryXr('MONTH TO DATE GALLON SUMMARY', chrCoopName, chrCoopAddr1, chrCoopAddr2, dtBillingDate, chrBillingTime, chrDriver,
      chrDriverID, decBalYesterday, decReturned, decTotalSales, decTotalTransfers, decTotalAccountFor, decAmountLoaded, decBalEndOfDay,
      decActualInventory, decOverShort);
END //

CREATE OR REPLACE PROCEDURE GetSalesJournalGalPrintDetailXr(IN chrCoopName CHAR(35), IN chrCoopAddr1 CHAR(35), IN chrCoopAddr2 CHAR(35),
    IN dtBillingDate DATETIME, IN chrBillingTime CHAR(5), IN chrDriver CHAR(40), IN chrDriverID CHAR(3),
    IN decBalYesterday DECIMAL(14,4), IN decReturned DECIMAL(14,4), IN decTotalSales DECIMAL(14,4), IN decTotalTransfers DECIMAL(14,4),
    IN decTotalAccountFor DECIMAL(14,4), IN decAmountLoaded DECIMAL(14,4), IN decBalEndOfDay DECIMAL(14,4),
    IN decActualInventory DECIMAL(14,4), IN decOverShort DECIMAL(14,4), IN dtSystemDate DATETIME, IN chrHostType CHAR(10), IN bitMTDPrint BOOLEAN)
BEGIN
  CALL GallonSummaryXr('GALLONS', chrCoopName, chrCoopAddr1, chrCoopAddr2, dtBillingDate, chrBillingTime, chrDriver,
      chrDriverID, decBalYesterday, decReturned, decTotalSales, decTotalTransfers, decTotalAccountFor, decAmountLoaded, decBalEndOfDay,
      decActualInventory, decOverShort);
END //

-- The journal's sales grid: one row a ticket of the billing date (customer, charged or paid
-- amount) with the quantity of each of the day's first nine items sold, whose numbers head the
-- columns (ItemDesc1..9).
CREATE OR REPLACE PROCEDURE GetSalesJournalSalesGridDetailXtraReport(IN chrCoopName CHAR(35), IN chrCoopAddr1 CHAR(35),
    IN chrCoopAddr2 CHAR(35), IN dtBillingDate DATETIME, IN chrBillingTime CHAR(5), IN chrDriver CHAR(40), IN chrDriverID CHAR(3),
    IN decBalYesterday DECIMAL(14,4), IN decReturned DECIMAL(14,4), IN decTotalSales DECIMAL(14,4), IN decTotalTransfers DECIMAL(14,4),
    IN decTotalAccountFor DECIMAL(14,4), IN decAmountLoaded DECIMAL(14,4), IN decBalEndOfDay DECIMAL(14,4),
    IN decActualInventory DECIMAL(14,4), IN decOverShort DECIMAL(14,4), IN dtSystemDate DATETIME, IN chrHostType CHAR(10), IN bitMTDPrint BOOLEAN)
BEGIN
  DECLARE d DATE DEFAULT DATE(IFNULL(dtBillingDate, NOW()));
  DROP TEMPORARY TABLE IF EXISTS tmpGridItems;
  CREATE TEMPORARY TABLE tmpGridItems AS
    SELECT CAST(ROW_NUMBER() OVER (ORDER BY x.item_no) AS SIGNED) AS n, x.item_no
    FROM (SELECT DISTINCT item_no FROM tblDrvBillingDetail
          WHERE void = 0 AND IFNULL(detlortax, 'D') <> 'T' AND item_no IS NOT NULL AND DATE(sdate) = d) x
    ORDER BY x.item_no LIMIT 9;
  SELECT CAST(ROW_NUMBER() OVER (ORDER BY h.ticket_no) AS SIGNED) AS intKey, chrCoopName AS CoopName, chrCoopAddr1 AS CoopAddr1,
         chrCoopAddr2 AS CoopAddr2, d AS BillingDate, chrBillingTime AS BillingTime, chrDriver AS Driver,
         CONCAT(RPAD(h.ticket_no, 10, ' '), RPAD(IFNULL(h.patr_no, ''), 11, ' '), LPAD(FORMAT(IFNULL(h.amount, 0), 2), 12, ' ')) AS DetailLine,
         decBalYesterday AS BalYesterday, decReturned AS TotalReturned, decTotalSales AS TotalSales, decTotalTransfers AS TotalTransfers,
         decTotalAccountFor AS TotalAccountFor, decAmountLoaded AS AmountLoaded, decBalEndOfDay AS BalEndOfDay,
         decActualInventory AS ActualInventory, decOverShort AS OverShort,
         TRIM(CONCAT(TRIM(IFNULL(h.patr_no, '')), ' ', TRIM(CONCAT_WS(' ', TRIM(c.fname), TRIM(c.lname))))) AS Customer,
         IF(IFNULL(h.pay_type, '') = '', FORMAT(IFNULL(h.amount, 0), 2), '') AS Charge,
         IF(IFNULL(h.pay_type, '') <> '', FORMAT(IFNULL(h.amount, 0), 2), '') AS Cash,
         (SELECT FORMAT(SUM(l.quantity), 2) FROM tblDrvBillingDetail l JOIN tmpGridItems g ON g.item_no = l.item_no AND g.n = 1
          WHERE l.ticket_no = h.ticket_no AND l.void = 0 AND IFNULL(l.detlortax, 'D') <> 'T') AS Item1,
         (SELECT FORMAT(SUM(l.quantity), 2) FROM tblDrvBillingDetail l JOIN tmpGridItems g ON g.item_no = l.item_no AND g.n = 2
          WHERE l.ticket_no = h.ticket_no AND l.void = 0 AND IFNULL(l.detlortax, 'D') <> 'T') AS Item2,
         (SELECT FORMAT(SUM(l.quantity), 2) FROM tblDrvBillingDetail l JOIN tmpGridItems g ON g.item_no = l.item_no AND g.n = 3
          WHERE l.ticket_no = h.ticket_no AND l.void = 0 AND IFNULL(l.detlortax, 'D') <> 'T') AS Item3,
         (SELECT FORMAT(SUM(l.quantity), 2) FROM tblDrvBillingDetail l JOIN tmpGridItems g ON g.item_no = l.item_no AND g.n = 4
          WHERE l.ticket_no = h.ticket_no AND l.void = 0 AND IFNULL(l.detlortax, 'D') <> 'T') AS Item4,
         (SELECT FORMAT(SUM(l.quantity), 2) FROM tblDrvBillingDetail l JOIN tmpGridItems g ON g.item_no = l.item_no AND g.n = 5
          WHERE l.ticket_no = h.ticket_no AND l.void = 0 AND IFNULL(l.detlortax, 'D') <> 'T') AS Item5,
         (SELECT FORMAT(SUM(l.quantity), 2) FROM tblDrvBillingDetail l JOIN tmpGridItems g ON g.item_no = l.item_no AND g.n = 6
          WHERE l.ticket_no = h.ticket_no AND l.void = 0 AND IFNULL(l.detlortax, 'D') <> 'T') AS Item6,
         (SELECT FORMAT(SUM(l.quantity), 2) FROM tblDrvBillingDetail l JOIN tmpGridItems g ON g.item_no = l.item_no AND g.n = 7
          WHERE l.ticket_no = h.ticket_no AND l.void = 0 AND IFNULL(l.detlortax, 'D') <> 'T') AS Item7,
         (SELECT FORMAT(SUM(l.quantity), 2) FROM tblDrvBillingDetail l JOIN tmpGridItems g ON g.item_no = l.item_no AND g.n = 8
          WHERE l.ticket_no = h.ticket_no AND l.void = 0 AND IFNULL(l.detlortax, 'D') <> 'T') AS Item8,
         (SELECT FORMAT(SUM(l.quantity), 2) FROM tblDrvBillingDetail l JOIN tmpGridItems g ON g.item_no = l.item_no AND g.n = 9
          WHERE l.ticket_no = h.ticket_no AND l.void = 0 AND IFNULL(l.detlortax, 'D') <> 'T') AS Item9,
         (SELECT item_no FROM tmpGridItems WHERE n = 1) AS ItemDesc1, (SELECT item_no FROM tmpGridItems WHERE n = 2) AS ItemDesc2,
         (SELECT item_no FROM tmpGridItems WHERE n = 3) AS ItemDesc3, (SELECT item_no FROM tmpGridItems WHERE n = 4) AS ItemDesc4,
         (SELECT item_no FROM tmpGridItems WHERE n = 5) AS ItemDesc5, (SELECT item_no FROM tmpGridItems WHERE n = 6) AS ItemDesc6,
         (SELECT item_no FROM tmpGridItems WHERE n = 7) AS ItemDesc7, (SELECT item_no FROM tmpGridItems WHERE n = 8) AS ItemDesc8,
         (SELECT item_no FROM tmpGridItems WHERE n = 9) AS ItemDesc9
  FROM tblDrvBillingHeader h LEFT JOIN tblMstCustomer c ON c.cust_id = h.patr_no
  WHERE h.void = 0 AND DATE(h.bdate) = d AND h.ticket_no IN (SELECT ticket_no FROM tblDrvBillingDetail WHERE DATE(sdate) = d AND void = 0)
  ORDER BY h.ticket_no;
  DROP TEMPORARY TABLE tmpGridItems;
END //

-- ---- QueriesTableAdapter ----

-- The sales grid's transfers line: the quantity of each of the nine grid items transferred (and
-- flushed) on the billing date (the setting bill_date) or, rebuilding, on dtBillingDate; with
-- chrShowTotals 'Y' a second line of the nine items' sold quantities. intKey numbers the first line.
CREATE OR REPLACE PROCEDURE TransferAmounts(IN chrItem1 VARCHAR(8000), IN chrItem2 VARCHAR(8000), IN chrItem3 VARCHAR(8000),
    IN chrItem4 VARCHAR(8000), IN chrItem5 VARCHAR(8000), IN chrItem6 VARCHAR(8000), IN chrItem7 VARCHAR(8000),
    IN chrItem8 VARCHAR(8000), IN chrItem9 VARCHAR(8000), IN chrShowTotals VARCHAR(8000), IN intKey INT, IN d DATE)
BEGIN
  SELECT IFNULL(intKey, 0) AS intKey, 'TRANSFERS' AS Customer,
         FORMAT(SUM(IF(t.item_no = TRIM(chrItem1), ABS(t.quantity), 0)), 2) AS Item1, FORMAT(SUM(IF(t.item_no = TRIM(chrItem2), ABS(t.quantity), 0)), 2) AS Item2,
         FORMAT(SUM(IF(t.item_no = TRIM(chrItem3), ABS(t.quantity), 0)), 2) AS Item3, FORMAT(SUM(IF(t.item_no = TRIM(chrItem4), ABS(t.quantity), 0)), 2) AS Item4,
         FORMAT(SUM(IF(t.item_no = TRIM(chrItem5), ABS(t.quantity), 0)), 2) AS Item5, FORMAT(SUM(IF(t.item_no = TRIM(chrItem6), ABS(t.quantity), 0)), 2) AS Item6,
         FORMAT(SUM(IF(t.item_no = TRIM(chrItem7), ABS(t.quantity), 0)), 2) AS Item7, FORMAT(SUM(IF(t.item_no = TRIM(chrItem8), ABS(t.quantity), 0)), 2) AS Item8,
         FORMAT(SUM(IF(t.item_no = TRIM(chrItem9), ABS(t.quantity), 0)), 2) AS Item9
  FROM (SELECT item_no, quantity FROM tblDrvTransfers WHERE void = 0 AND DATE(tdate) = d
        UNION ALL SELECT NULL, 0) t
  UNION ALL
  SELECT IFNULL(intKey, 0) + 1, 'TOTAL SOLD',
         FORMAT(SUM(IF(l.item_no = TRIM(chrItem1), l.quantity, 0)), 2), FORMAT(SUM(IF(l.item_no = TRIM(chrItem2), l.quantity, 0)), 2),
         FORMAT(SUM(IF(l.item_no = TRIM(chrItem3), l.quantity, 0)), 2), FORMAT(SUM(IF(l.item_no = TRIM(chrItem4), l.quantity, 0)), 2),
         FORMAT(SUM(IF(l.item_no = TRIM(chrItem5), l.quantity, 0)), 2), FORMAT(SUM(IF(l.item_no = TRIM(chrItem6), l.quantity, 0)), 2),
         FORMAT(SUM(IF(l.item_no = TRIM(chrItem7), l.quantity, 0)), 2), FORMAT(SUM(IF(l.item_no = TRIM(chrItem8), l.quantity, 0)), 2),
         FORMAT(SUM(IF(l.item_no = TRIM(chrItem9), l.quantity, 0)), 2)
  FROM (SELECT item_no, quantity FROM tblDrvBillingDetail WHERE void = 0 AND IFNULL(detlortax, 'D') <> 'T' AND DATE(sdate) = d
        UNION ALL SELECT NULL, 0) l
  HAVING TRIM(IFNULL(chrShowTotals, '')) = 'Y';
END //

CREATE OR REPLACE PROCEDURE GetTransferAmounts(IN chrItem1 VARCHAR(8000), IN chrItem2 VARCHAR(8000), IN chrItem3 VARCHAR(8000),
    IN chrItem4 VARCHAR(8000), IN chrItem5 VARCHAR(8000), IN chrItem6 VARCHAR(8000), IN chrItem7 VARCHAR(8000),
    IN chrItem8 VARCHAR(8000), IN chrItem9 VARCHAR(8000), IN chrHostType CHAR(10), IN chrShowTotals VARCHAR(8000), IN intKey INT)
BEGIN
  CALL TransferAmounts(chrItem1, chrItem2, chrItem3, chrItem4, chrItem5, chrItem6, chrItem7, chrItem8, chrItem9, chrShowTotals, intKey,
      (SELECT STR_TO_DATE(TRIM(chrParamValue), '%m/%d/%Y') FROM tblMstConfig WHERE chrID = 'bill_date'));
END //

CREATE OR REPLACE PROCEDURE GetTransferAmountsRebuild(IN chrItem1 VARCHAR(8000), IN chrItem2 VARCHAR(8000), IN chrItem3 VARCHAR(8000),
    IN chrItem4 VARCHAR(8000), IN chrItem5 VARCHAR(8000), IN chrItem6 VARCHAR(8000), IN chrItem7 VARCHAR(8000),
    IN chrItem8 VARCHAR(8000), IN chrItem9 VARCHAR(8000), IN chrHostType CHAR(10), IN chrShowTotals VARCHAR(8000), IN intKey INT,
    IN dtBillingDate DATETIME)
BEGIN
  CALL TransferAmounts(chrItem1, chrItem2, chrItem3, chrItem4, chrItem5, chrItem6, chrItem7, chrItem8, chrItem9, chrShowTotals, intKey,
      DATE(dtBillingDate));
END //

DELIMITER ;
