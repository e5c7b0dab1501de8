-- ET2000TS: the procedures of Display Files (customer info, the data viewer, tank wagon
-- inventory), F9 Customer (search, history) and F10 Routes.
USE ET2000TS;

-- The bookings view keeps the customer of each booking line.
ALTER TABLE tblViewTempTs1 ADD COLUMN IF NOT EXISTS `Cust #` CHAR(10) NULL AFTER intkey;

DELIMITER //

-- ---- The data viewer (FuelTax, DataViewPrint): one row per master record, headed as shown. ----

-- Fuel taxes and the items that pay them, by state.
CREATE OR REPLACE PROCEDURE GetFuelTaxesView(IN chrDriverID CHAR(3))
BEGIN
  SELECT f.chrFuelTaxID AS `Tax #`, f.chrDescription AS Description, f.state AS State,
         f.tax_type AS `Type`, f.tax_amount AS Amount, f.tax_units AS Units,
         x.item_no AS `Item #`, i.indesc AS `Item Description`
  FROM tblMstFuelTax f
  LEFT JOIN tblMstFuelTaxItems x ON x.tax_no = f.chrFuelTaxID
  LEFT JOIN tblMstItemMaster1 i ON i.initm = x.item_no
  ORDER BY f.chrFuelTaxID, x.item_no;
END //

-- Item prices: the driver's location price where the office sent one, else the item's own.
CREATE OR REPLACE PROCEDURE GetProductPricesView(IN chrDriverID CHAR(3))
BEGIN
  SELECT i.initm AS `Item #`, i.indesc AS Description, i.uom AS Unit,
         IFNULL(p.postprice, i.postprice) AS `Posted Price`,
         IFNULL(p.price1, i.price1) AS `Price 1`, IFNULL(p.price2, i.price2) AS `Price 2`,
         IFNULL(p.price3, i.price3) AS `Price 3`, IFNULL(p.price4, i.price4) AS `Price 4`,
         IFNULL(p.price5, i.price5) AS `Price 5`, IFNULL(p.price6, i.price6) AS `Price 6`
  FROM tblMstItemMaster1 i
  LEFT JOIN tblMstItemPrice p ON p.initm = i.initm AND p.bp_no = chrDriverID
  ORDER BY i.initm;
END //

-- Discounts of the driver's location and those of every location (no dsloc).
CREATE OR REPLACE PROCEDURE GetAvailableDiscountsView(IN chrDriverID CHAR(3))
BEGIN
  SELECT d.dsitem AS `Item #`, i.indesc AS `Item Description`, d.dsdesc AS Discount,
         d.dsamt AS `Amount/Unit`, d.dsqty AS `Min Qty`, d.dsloc AS Location
  FROM tblMstDiscounts d LEFT JOIN tblMstItemMaster1 i ON i.initm = d.dsitem
  WHERE IFNULL(TRIM(d.dsloc), '') IN ('', TRIM(chrDriverID))
  ORDER BY d.dsitem, d.dsdesc;
END //

CREATE OR REPLACE PROCEDURE GetTermsCodesView(IN chrDriverID CHAR(3))
BEGIN
  SELECT t.chrTermsCode AS Code, t.chrDescription AS Description, t.trpct AS Percent,
         t.trtype AS `Type`, t.trdays AS Days
  FROM tblMstTerms t ORDER BY t.chrTermsCode;
END //

CREATE OR REPLACE PROCEDURE GetInventoryView(IN chrDriverID CHAR(3))
BEGIN
  SELECT i.initm AS `Item #`, i.indesc AS Description, i.uom AS Unit, i.tax AS Taxable,
         i.trm AS Terms, i.chrFuel AS Fuel
  FROM tblMstItemMaster1 i ORDER BY i.initm;
END //

-- ---- Customer info ----

-- Bookings at a location ('*' every location), kept in tblViewTempTs1 for the bookings report
-- (its typed table holds the location number, 10 characters at most).
CREATE OR REPLACE PROCEDURE GetCustomerBookingsView(IN chrDriverID CHAR(3), IN chrLocation CHAR(3))
BEGIN
  DELETE FROM tblViewTempTs1;
  INSERT INTO tblViewTempTs1 (`Cust #`, `Item#`, Description, Location, term, BkdAmt, AmtDel, PpdAmt, Used)
  SELECT b.cust_id, b.initm, i.indesc, TRIM(b.bp_no),
         CONCAT_WS(' ', TRIM(b.term), TRIM(t.chrDescription)),
         FORMAT(IFNULL(b.BkdAmt, 0), 2), FORMAT(IFNULL(b.AmtDel, 0), 2),
         FORMAT(IFNULL(b.PpdAmt, 0), 2), FORMAT(IFNULL(b.Used, 0), 2)
  FROM tblMstBookings b
  LEFT JOIN tblMstItemMaster1 i ON i.initm = b.initm
  LEFT JOIN tblMstTerms t ON t.chrTermsCode = b.term
  WHERE TRIM(chrLocation) IN ('', '*') OR b.bp_no = chrLocation
  ORDER BY b.cust_id, b.initm;
  SELECT `Cust #`, `Item#`, Description, Location, term AS Terms, BkdAmt AS Booked,
         AmtDel AS Delivered, PpdAmt AS Prepaid, Used
  FROM tblViewTempTs1 ORDER BY intkey;
END //

-- The locations that have bookings / splits (tblLocations: bp_no, bpname).
CREATE OR REPLACE PROCEDURE GetBookingsLocations()
BEGIN
  SELECT DISTINCT l.bp_no, l.bpname FROM tblMstLocation l JOIN tblMstBookings b ON b.bp_no = l.bp_no
  ORDER BY l.bp_no;
END //

CREATE OR REPLACE PROCEDURE GetSplitsLocations()
BEGIN
  SELECT DISTINCT l.bp_no, l.bpname FROM tblMstLocation l JOIN tblMstSplits s ON s.sploc = l.bp_no
  ORDER BY l.bp_no;
END //

-- Splits at a location ('*' every location): the lot, its customers and their share.
CREATE OR REPLACE PROCEDURE GetCustomerSplitsView(IN chrLocation CHAR(3))
BEGIN
  SELECT s.splot AS `Lot #`, s.spcust AS `Cust #`,
         TRIM(CONCAT_WS(' ', TRIM(c.fname), TRIM(c.lname))) AS `Cust Name`,
         s.sploc AS Location, s.spprct AS Percent, s.spcomm AS Comment
  FROM tblMstSplits s LEFT JOIN tblMstCustomer c ON c.cust_id = s.spcust
  WHERE TRIM(chrLocation) IN ('', '*') OR s.sploc = chrLocation
  ORDER BY s.splot, s.spcust;
END //

-- Customers' special prices (columns as ViewSpecialPricingReport's table).
CREATE OR REPLACE PROCEDURE GetCustomerSpecialPricingView(IN chrDriverID CHAR(3))
BEGIN
  SELECT p.cust_id AS `Cust #`, TRIM(CONCAT_WS(' ', TRIM(c.fname), TRIM(c.lname))) AS `Cust Name`,
         p.initm AS `Item #`, i.indesc AS `Item Description`, p.custprice AS `Cust Price`
  FROM tblMstSpecialPricing p
  LEFT JOIN tblMstCustomer c ON c.cust_id = p.cust_id
  LEFT JOIN tblMstItemMaster1 i ON i.initm = p.initm
  WHERE TRIM(p.bp_no) IN ('', TRIM(chrDriverID))
  ORDER BY p.cust_id, p.initm;
END //

-- The customer with its account (CustomerReport).
CREATE OR REPLACE PROCEDURE CustomerReportXr(IN chrCustomerID CHAR(10))
BEGIN
  SELECT c.bldept, c.cust_id, c.fname, c.lname, c.addr1, c.addr2, c.city, c.state, c.zip, c.phone,
         c.member, c.terms, c.cshonl, c.tax, IFNULL(c.lien, '') AS lien, c.cr,
         IFNULL(a.currentbal, 0) AS currentbal, IFNULL(a.cpay, 0) AS cpay, IFNULL(a.d31, 0) AS d31,
         IFNULL(a.d61, 0) AS d61, IFNULL(a.d91, 0) AS d91, a.chrLastPaymentAmt,
         IFNULL(a.chrLastPaymentDate, '') AS chrLastPaymentDate
  FROM tblMstCustomer c LEFT JOIN tblMstCustomerAR a ON a.cust_id = c.cust_id
  WHERE c.cust_id = chrCustomerID;
END //

-- As the customer detail shows them: label/value lines.
CREATE OR REPLACE PROCEDURE GetCustomerInquireMain(IN chrCustID CHAR(10))
BEGIN
  SELECT l.chrLabel, l.chrValue FROM (
    SELECT 1 AS n, 'Customer #' AS chrLabel, c.cust_id AS chrValue FROM tblMstCustomer c WHERE c.cust_id = chrCustID
    UNION ALL SELECT 2, 'Name', TRIM(CONCAT_WS(' ', TRIM(c.fname), TRIM(c.lname))) FROM tblMstCustomer c WHERE c.cust_id = chrCustID
    UNION ALL SELECT 3, 'Address', IFNULL(c.addr1, '') FROM tblMstCustomer c WHERE c.cust_id = chrCustID
    UNION ALL SELECT 4, '', IFNULL(c.addr2, '') FROM tblMstCustomer c WHERE c.cust_id = chrCustID
    UNION ALL SELECT 5, 'City/St/Zip', CONCAT_WS(' ', TRIM(c.city), TRIM(c.state), TRIM(c.zip)) FROM tblMstCustomer c WHERE c.cust_id = chrCustID
    UNION ALL SELECT 6, 'Phone', IFNULL(c.phone, '') FROM tblMstCustomer c WHERE c.cust_id = chrCustID
    UNION ALL SELECT 7, 'Department', CONCAT_WS(' - ', TRIM(c.bldept), TRIM(l.bpname)) FROM tblMstCustomer c LEFT JOIN tblMstLocation l ON l.bp_no = c.bldept WHERE c.cust_id = chrCustID
    UNION ALL SELECT 8, 'Terms', CONCAT_WS(' - ', TRIM(c.terms), TRIM(t.chrDescription)) FROM tblMstCustomer c LEFT JOIN tblMstTerms t ON t.chrTermsCode = c.terms WHERE c.cust_id = chrCustID
    UNION ALL SELECT 9, 'Credit Limit', IFNULL(FORMAT(c.cr, 2), '') FROM tblMstCustomer c WHERE c.cust_id = chrCustID
    UNION ALL SELECT 10, 'Cash Only', IFNULL(c.cshonl, '') FROM tblMstCustomer c WHERE c.cust_id = chrCustID
  ) l ORDER BY l.n;
END //

CREATE OR REPLACE PROCEDURE GetCustomerARSummary(IN chrCustID CHAR(10))
BEGIN
  SELECT l.chrLabel, l.chrValue FROM (
    SELECT 1 AS n, 'Current Balance' AS chrLabel, FORMAT(IFNULL(a.currentbal, 0), 2) AS chrValue FROM tblMstCustomerAR a WHERE a.cust_id = chrCustID
    UNION ALL SELECT 2, 'Payment Due', FORMAT(IFNULL(a.cpay, 0), 2) FROM tblMstCustomerAR a WHERE a.cust_id = chrCustID
    UNION ALL SELECT 3, '31-60 Days', FORMAT(IFNULL(a.d31, 0), 2) FROM tblMstCustomerAR a WHERE a.cust_id = chrCustID
    UNION ALL SELECT 4, '61-90 Days', FORMAT(IFNULL(a.d61, 0), 2) FROM tblMstCustomerAR a WHERE a.cust_id = chrCustID
    UNION ALL SELECT 5, 'Over 90 Days', FORMAT(IFNULL(a.d91, 0), 2) FROM tblMstCustomerAR a WHERE a.cust_id = chrCustID
    UNION ALL SELECT 6, 'Budget', FORMAT(IFNULL(a.budget, 0), 2) FROM tblMstCustomerAR a WHERE a.cust_id = chrCustID
    UNION ALL SELECT 7, 'Last Payment', CONCAT_WS(' ', TRIM(a.chrLastPaymentAmt), TRIM(a.chrLastPaymentDate)) FROM tblMstCustomerAR a WHERE a.cust_id = chrCustID
    UNION ALL SELECT 8, 'Payments Today', FORMAT(IFNULL(SUM(r.amount), 0), 2) FROM tblDrvReceipts r WHERE r.patr_no = chrCustID AND r.void = 0
  ) l ORDER BY l.n;
END //

-- ---- Tank wagon inventory ----

-- The packaged (non-bulk) items the driver carries (tblInventory: chrItemID, decQuantity).
CREATE OR REPLACE PROCEDURE GetInventory(IN chrDriverID CHAR(3))
BEGIN
  SELECT v.chrItemID, IFNULL(i.indesc, v.chrItemDesc) AS chrItemDesc, v.decQuantity
  FROM tblItemInventory v LEFT JOIN tblMstItemMaster1 i ON i.initm = v.chrItemID
  WHERE v.chrDriverID = chrDriverID ORDER BY v.chrItemID;
END //

-- ---- F9 Customer: the search ----

-- The recent customers, newest first.
CREATE OR REPLACE PROCEDURE GetRecentCustomerList()
BEGIN
  SELECT '' AS SelectId, c.cust_id,
         TRIM(CONCAT_WS(' ', TRIM(c.fname), TRIM(c.lname))) AS `Customer Name`,
         c.addr1, c.city, c.state
  FROM tblRecentCustomers r JOIN tblMstCustomer c ON c.cust_id = r.cust_id
  GROUP BY c.cust_id, c.fname, c.lname, c.addr1, c.city, c.state
  ORDER BY MAX(r.intID) DESC;
END //

CREATE OR REPLACE PROCEDURE UpdateRouteSortOrder(IN chrSortOrder CHAR(10))
BEGIN
  INSERT INTO tblMstConfig (chrID, chrParamValue) VALUES ('last_used_route_order', chrSortOrder)
  ON DUPLICATE KEY UPDATE chrParamValue = chrSortOrder;
END //

-- The customers on today's routes (will call ones only when intWillCall is 0), in the sort order
-- chosen: Name, Route (route and stop) or Number.
CREATE OR REPLACE PROCEDURE GetRouteSelectList(IN intWillCall INT, IN chrHostType CHAR(30),
    IN chrAddressPrint CHAR(1), IN chrSortOrder CHAR(10))
BEGIN
  SELECT '' AS SelectId, c.cust_id,
         TRIM(CONCAT_WS(' ', TRIM(c.fname), TRIM(c.lname))) AS `Customer Name`,
         c.addr1, c.city, c.state, MIN(r.rmrte) AS rmrte, MIN(r.dmrtsq) AS dmrtsq
  FROM tblDriverRoutes r JOIN tblMstCustomer c ON c.cust_id = r.dmpat
  WHERE intWillCall = 1 OR r.ddwill = 'Y'
  GROUP BY c.cust_id, c.fname, c.lname, c.addr1, c.city, c.state
  ORDER BY CASE WHEN TRIM(chrSortOrder) = 'Route' THEN MIN(r.rmrte) END,
           CASE WHEN TRIM(chrSortOrder) = 'Route' THEN MIN(r.dmrtsq) END,
           CASE WHEN TRIM(chrSortOrder) = 'Number' THEN c.cust_id END,
           c.lname, c.fname;
END //

-- ---- F9 Customer: history (today's tickets of the customer) ----

CREATE OR REPLACE PROCEDURE GetCustomerSalesView(IN chrCustomerID CHAR(15))
BEGIN
  SELECT h.ticket_no AS `Ticket #`, DATE_FORMAT(h.bdate, '%m/%d/%Y') AS `Date`, h.btime AS `Time`,
         h.tran_type AS `Type`, h.tank_no AS Tank, h.term_code AS Terms, h.amount AS Amount,
         IF(h.void, 'Y', 'N') AS Void
  FROM tblDrvBillingHeader h WHERE h.patr_no = chrCustomerID
  ORDER BY h.bdate DESC, h.ticket_no DESC;
END //


CREATE OR REPLACE PROCEDURE GetCustomerSalesViewComment(IN chrCustomerID CHAR(15))
BEGIN
  SELECT m.ticket_no AS `Ticket #`, m.chrCommentType AS `Type`, m.chrComment AS Comment
  FROM tblDrvTicketComments m
  WHERE m.ticket_no IN (SELECT h.ticket_no FROM tblDrvBillingHeader h WHERE h.patr_no = chrCustomerID)
  ORDER BY m.ticket_no, m.chrCommentType;
END //

CREATE OR REPLACE PROCEDURE CustomerHistoryItemDetails(IN chrCustomerID CHAR(15))
BEGIN
  SELECT d.ticket_no AS `Ticket #`, d.item_no AS `Item #`, d.description AS Description,
         d.quantity AS Quantity, d.unit_price AS Price, d.amount AS Amount
  FROM tblDrvBillingDetail d
  WHERE d.patr_no = chrCustomerID AND IFNULL(d.detlortax, 'D') <> 'T'
  ORDER BY d.ticket_no, d.intKey;
END //

-- ---- F10 Routes: the customer's tanks on today's routes ----

CREATE OR REPLACE PROCEDURE GetCustomerRouteView(IN chrHostType CHAR(10), IN chrCustID CHAR(10),
    IN chrRouteCustomerID CHAR(15))
BEGIN
  SELECT r.rmrte AS Route, r.dmrtsq AS `Stop`, r.dmpat AS `Cust #`,
         TRIM(CONCAT_WS(' ', TRIM(c.fname), TRIM(c.lname))) AS `Name`, r.dmtank AS Tank,
         r.dmtsze AS `Size`, r.dmcomm AS Product, r.ddgal AS Gallons, r.dmndd AS `Next Del`,
         r.dmdate AS `Last Del`, r.deladdr AS Address, r.specinstructions AS Instructions
  FROM tblDriverRoutes r LEFT JOIN tblMstCustomer c ON c.cust_id = r.dmpat
  WHERE r.dmpat = chrCustID OR r.dmpat = chrRouteCustomerID
  ORDER BY r.rmrte, r.dmrtsq, r.dmtank;
END //

DELIMITER ;
