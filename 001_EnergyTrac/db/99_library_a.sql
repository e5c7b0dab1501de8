-- ET2000TS: the procedures RenroRia's clsInvoice (and clsConfiguration.GetSpecialPetroItem) call
-- that no area wrote: the customer's tanks, splits and bookings, the items' sales account, terms,
-- percent-or-gallon and prepaid sales tax flags, the status codes, the truck's packaged items,
-- the meter product codes, the substitute cross-reference and the ticket comment.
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

DELIMITER ;
