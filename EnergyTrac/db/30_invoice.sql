-- ET2000TS: the procedures of Invoice a Customer (Invoice, clsInvoice): the customer's status,
-- credit and taxes, the items' prices, taxes and discounts, the invoice's lines, tax and discount
-- lines, the truck's inventory, the ticket numbers, the ticket comment, and the printed invoice
-- and delivery document.
USE ET2000TS;
DELIMITER //

-- The customer's name, first name then last name.
CREATE OR REPLACE PROCEDURE GetCustomerName(IN chrCustomerId CHAR(15), OUT chrCustomerName CHAR(50))
BEGIN
  SELECT TRIM(CONCAT_WS(' ', TRIM(c.fname), TRIM(c.lname))) INTO chrCustomerName
  FROM tblMstCustomer c WHERE c.cust_id = chrCustomerId;
END //

-- The customer's state.
CREATE OR REPLACE PROCEDURE GetCustomerStateName(IN cust_id CHAR(10), OUT state CHAR(2))
BEGIN
  SELECT c.state INTO state FROM tblMstCustomer c WHERE c.cust_id = cust_id;
END //

-- The customer's status code (blank when none).
CREATE OR REPLACE PROCEDURE GetCustomerStatusCode(IN chrCustomerID CHAR(10), OUT chrStatusCode CHAR(1))
BEGIN
  SELECT IFNULL(c.chrStatusCode, '') INTO chrStatusCode FROM tblMstCustomer c WHERE c.cust_id = chrCustomerID;
END //

-- Whether the customer pays cash only, with the credit limit and lien flag.
CREATE OR REPLACE PROCEDURE GetCustomerCashOnlyStatus(IN chrCustomerID CHAR(10), OUT decCredit DECIMAL(14,2),
    OUT chrLien CHAR(1))
BEGIN
  SELECT IFNULL(c.cr, 0), c.lien INTO decCredit, chrLien FROM tblMstCustomer c WHERE c.cust_id = chrCustomerID;
  SELECT c.cust_id, IFNULL(c.cshonl, 'N') AS cshonl, IFNULL(c.cr, 0) AS cr, c.lien
  FROM tblMstCustomer c WHERE c.cust_id = chrCustomerID;
END //

-- The customer's receivable balance and the part over 90 days.
CREATE OR REPLACE PROCEDURE GetCustomerARBalance(IN chrCustID CHAR(10), OUT decBalance DECIMAL(14,2),
    OUT decOver90 DECIMAL(14,2))
BEGIN
  SET decBalance = 0, decOver90 = 0;
  SELECT IFNULL(a.currentbal, 0), IFNULL(a.d91, 0) INTO decBalance, decOver90
  FROM tblMstCustomerAR a WHERE a.cust_id = chrCustID;
  SELECT a.cust_id, a.currentbal, a.cpay, a.d31, a.d61, a.d91 FROM tblMstCustomerAR a WHERE a.cust_id = chrCustID;
END //

-- The customer's sales tax status (tax: Y taxable, N exempt).
CREATE OR REPLACE PROCEDURE GetCustomerTaxStatus(IN chrCustomerID CHAR(15), OUT chrCustomerStatus CHAR(1))
BEGIN
  SELECT c.tax INTO chrCustomerStatus FROM tblMstCustomer c WHERE c.cust_id = chrCustomerID;
END //

-- Over the credit limit when the receivable balance and this invoice pass the customer's limit
-- (a customer with no limit recorded is not over).
CREATE OR REPLACE PROCEDURE CheckCreditLimit(IN chrCustomerID CHAR(10), IN decInvoiceTotal DECIMAL(14,2),
    OUT bitOverCredit BOOLEAN)
BEGIN
  SELECT c.cr IS NOT NULL AND IFNULL(a.currentbal, 0) + decInvoiceTotal > c.cr INTO bitOverCredit
  FROM tblMstCustomer c LEFT JOIN tblMstCustomerAR a ON a.cust_id = c.cust_id
  WHERE c.cust_id = chrCustomerID;
  SET bitOverCredit = IFNULL(bitOverCredit, 0);
END //

-- The items a driver sells: item, "item description" shown, sales account, item, description, unit.
CREATE OR REPLACE PROCEDURE GetItems(IN chrDriverID CHAR(3), IN chrLowestFuelID CHAR(35), IN chrSelectType CHAR(10))
BEGIN
  SELECT initm, CONCAT(RTRIM(initm), ' ', IFNULL(RTRIM(indesc), '')) AS `Display-Item Description`,
         salact, initm AS chrItemID, indesc, uom
  FROM tblMstItemMaster1 ORDER BY IFNULL(intSortOrder, 2147483647), initm;
END //

-- The price of an item for a customer: the customer's special price, else the booking price
-- when booked, else the customer's price level (1-6) at the driver's location, else the posted
-- price; with the customer's lien flag, the customer's (else the item's) terms, and whether the
-- item is taxable.
CREATE OR REPLACE PROCEDURE GetItemPrice(IN chrDriverID CHAR(3), IN chrCustomerID CHAR(10), IN chrItemID CHAR(15),
    IN bitBooking BOOLEAN, OUT chrItemPrice CHAR(10), OUT chrLien CHAR(1), OUT chrTerms CHAR(2),
    IN bitConsignment BOOLEAN, OUT chrTaxable CHAR(1))
BEGIN
  DECLARE lvl CHAR(1);
  DECLARE price DECIMAL(14,4);
  DECLARE posted DECIMAL(14,4);
  SELECT c.prclvl, c.lien, c.terms INTO lvl, chrLien, chrTerms FROM tblMstCustomer c WHERE c.cust_id = chrCustomerID;
  SELECT IFNULL(NULLIF(TRIM(chrTerms), ''), i.trm), IFNULL(i.tax, 'N') INTO chrTerms, chrTaxable
  FROM tblMstItemMaster1 i WHERE i.initm = chrItemID;
  SELECT s.custprice INTO price FROM tblMstSpecialPricing s
  WHERE s.cust_id = chrCustomerID AND s.initm = chrItemID AND (s.bp_no = '' OR s.bp_no = chrDriverID)
    AND (s.dtExpires IS NULL OR s.dtExpires >= CURDATE())
  ORDER BY s.bp_no DESC LIMIT 1;
  IF price IS NULL AND bitBooking THEN
    SELECT b.bkprice INTO price FROM tblMstBookings b WHERE b.cust_id = chrCustomerID AND b.initm = chrItemID
    ORDER BY b.intKey LIMIT 1;
  END IF;
  IF price IS NULL THEN
    SELECT CASE lvl WHEN '1' THEN p.price1 WHEN '2' THEN p.price2 WHEN '3' THEN p.price3 WHEN '4' THEN p.price4
                    WHEN '5' THEN p.price5 WHEN '6' THEN p.price6 END, p.postprice INTO price, posted
    FROM tblMstItemPrice p WHERE p.bp_no = chrDriverID AND p.initm = chrItemID;
    SET price = IFNULL(NULLIF(price, 0), posted);
  END IF;
  IF price IS NULL THEN
    SET posted = NULL;
    SELECT CASE lvl WHEN '1' THEN i.price1 WHEN '2' THEN i.price2 WHEN '3' THEN i.price3 WHEN '4' THEN i.price4
                    WHEN '5' THEN i.price5 WHEN '6' THEN i.price6 END, i.postprice INTO price, posted
    FROM tblMstItemMaster1 i WHERE i.initm = chrItemID;
    SET price = IFNULL(NULLIF(price, 0), posted);
  END IF;
  SET chrItemPrice = CAST(ROUND(IFNULL(price, 0), 4) AS CHAR(10));
END //

-- Whether an item is taxable (Y/N).
CREATE OR REPLACE PROCEDURE GetItemTaxableValue(IN chrDriverID CHAR(3), IN chrItemID CHAR(15), OUT chrTaxableValue CHAR(1))
BEGIN
  SELECT IFNULL(i.tax, 'N') INTO chrTaxableValue FROM tblMstItemMaster1 i WHERE i.initm = chrItemID;
END //

-- The discounts of an item at the driver's location (or at every location).
CREATE OR REPLACE PROCEDURE GetItemDiscounts(IN chrDriverID CHAR(3), IN chrItemID CHAR(15))
BEGIN
  SELECT d.dsitem, d.dsdesc, d.dsamt, d.dsqty, d.dsprt, d.dspord, d.dsdesc1, d.dsamt1, d.dsacct
  FROM tblMstDiscounts d
  WHERE d.dsitem = chrItemID AND (d.dsloc IS NULL OR TRIM(d.dsloc) = '' OR d.dsloc = chrDriverID)
  ORDER BY d.intKey;
END //

-- The sales taxes: code, description, state, county, city, rate, account.
CREATE OR REPLACE PROCEDURE GetSalesTaxList()
BEGIN
  SELECT s.chrSalesTaxID, s.chrDescription, s.chrState, s.chrStateName, s.chrCounty, s.chrCity, s.decRate, s.chrAcct
  FROM tblMstSalesTax s ORDER BY s.chrSalesTaxID;
END //

-- An invoice line (clsInvoice.InsertInvoiceDetail).
CREATE OR REPLACE PROCEDURE InsertInvoiceDetail(
    IN chrTicketID CHAR(9),
    IN decTankNo CHAR(4),
    IN dtBillingDate DATETIME,
    IN decAmount DECIMAL(14,4),
    IN decQuantity DECIMAL(14,4),
    IN decUnitPrice DECIMAL(14,4),
    IN chrUOM CHAR(10),
    IN chrDescription CHAR(30),
    IN decTankFull DECIMAL(14,4),
    IN chrRecType CHAR(1),
    IN chrDriverID CHAR(3),
    IN chrPayType CHAR(4),
    IN decDiscountPU DECIMAL(14,4),
    IN chrTermCode CHAR(2),
    IN chrSalesAcct CHAR(13),
    IN chrItemID CHAR(15),
    IN chrCardNo CHAR(19),
    IN chrDiscountDesc1 CHAR(35),
    IN decDiscountPU1 DECIMAL(14,4),
    IN decDiscountAmount1 DECIMAL(14,4),
    IN chrDiscountDesc2 CHAR(35),
    IN decDiscountPU2 DECIMAL(14,4),
    IN decDiscountAmount2 DECIMAL(14,4),
    IN chrDiscountDesc3 CHAR(35),
    IN decDiscountPU3 DECIMAL(14,4),
    IN decDiscountAmount3 DECIMAL(14,4),
    IN decDiscAvail DECIMAL(14,4),
    IN chrSplitLocation CHAR(3),
    IN chrSplitLot CHAR(5),
    IN chrDetOrTax CHAR(1),
    IN chrLegend CHAR(2),
    IN chrTermsDesc CHAR(25),
    IN decPpdApplied DECIMAL(14,4),
    IN bitVoid BOOLEAN,
    IN bitTransmited BOOLEAN,
    IN chrDiscountAcct CHAR(5),
    IN chrSalesTaxAcct CHAR(5),
    IN decAmountTaxed DECIMAL(14,4),
    IN chrSalesTaxID CHAR(5),
    IN chrFuelTaxID CHAR(2),
    IN intPBKey INT,
    IN chrStatusCode CHAR(1),
    IN chrComment CHAR(30),
    IN chrFullType CHAR(1),
    IN dblSalesTaxRate DECIMAL(14,6),
    IN chrCustomerID CHAR(10))
BEGIN
  INSERT INTO tblDrvBillingDetail (ticket_no, tank_no, sdate, amount, quantity, unit_price, uom, description, tankfull, rec_type, loc_no, pay_type, disc_pu, term_code, sales_acct, item_no, card_no, discdesc1, discpu1, discamt1, discdesc2, discpu2, discamt2, discdesc3, discpu3, discamt3, discavail, s_loc, s_lot, detlortax, legend, trm_desc, ppdapplied, void, transmitd, disc_acct, stax_acct, amt_taxed, sales_tax_id, fuel_tax_id, pb_key, chrStatusCode, chrComment, chrFullType, dblSalesTaxRate, patr_no)
  VALUES (chrTicketID, decTankNo, dtBillingDate, decAmount, decQuantity, decUnitPrice, chrUOM, chrDescription, decTankFull, chrRecType, chrDriverID, chrPayType, decDiscountPU, chrTermCode, chrSalesAcct, chrItemID, chrCardNo, chrDiscountDesc1, decDiscountPU1, decDiscountAmount1, chrDiscountDesc2, decDiscountPU2, decDiscountAmount2, chrDiscountDesc3, decDiscountPU3, decDiscountAmount3, decDiscAvail, chrSplitLocation, chrSplitLot, chrDetOrTax, chrLegend, chrTermsDesc, decPpdApplied, bitVoid, bitTransmited, chrDiscountAcct, chrSalesTaxAcct, decAmountTaxed, chrSalesTaxID, chrFuelTaxID, intPBKey, chrStatusCode, chrComment, chrFullType, dblSalesTaxRate, chrCustomerID);
  -- The ticket's header row: made by its first line, its amount the sum of the lines.
  IF NOT EXISTS (SELECT 1 FROM tblDrvBillingHeader h WHERE h.ticket_no = chrTicketID) THEN
    INSERT INTO tblDrvBillingHeader (rec_type, ticket_no, bdate, btime, tran_type, patr_no, tank_no, driver_no,
                                     loc_no, term_code, pay_type, card_no, amount, tax_amount, ok_to_bill)
    VALUES (chrRecType, chrTicketID, dtBillingDate, DATE_FORMAT(NOW(), '%H:%i'), 'INV', chrCustomerID, decTankNo,
            chrDriverID, chrDriverID, chrTermCode, chrPayType, chrCardNo, 0, 0, 'Y');
    -- The customer invoiced goes to the recent customers.
    INSERT INTO tblRecentCustomers (cust_id) VALUES (chrCustomerID);
  END IF;
  UPDATE tblDrvBillingHeader h SET h.amount = h.amount + IFNULL(decAmount, 0) WHERE h.ticket_no = chrTicketID;
END //

-- A sales or fuel tax line of a ticket; its amount is the ticket's tax.
CREATE OR REPLACE PROCEDURE InsertSalesTax(
    IN chrTicketID CHAR(9),
    IN decTankNo CHAR(4),
    IN dtBillingDate DATETIME,
    IN decAmount DECIMAL(14,4),
    IN decQuantity DECIMAL(14,4),
    IN decUnitPrice DECIMAL(14,4),
    IN chrUOM CHAR(10),
    IN chrDescription CHAR(30),
    IN decTankFull DECIMAL(14,4),
    IN chrRecType CHAR(1),
    IN chrDriverID CHAR(3),
    IN chrPayType CHAR(4),
    IN decDiscountPU DECIMAL(14,4),
    IN chrTermCode CHAR(2),
    IN chrSalesAcct CHAR(13),
    IN chrItemID CHAR(15),
    IN chrCardNo CHAR(19),
    IN chrDiscountDesc1 CHAR(35),
    IN decDiscountPU1 DECIMAL(14,4),
    IN decDiscountAmount1 DECIMAL(14,4),
    IN chrDiscountDesc2 CHAR(35),
    IN decDiscountPU2 DECIMAL(14,4),
    IN decDiscountAmount2 DECIMAL(14,4),
    IN chrDiscountDesc3 CHAR(35),
    IN decDiscountPU3 DECIMAL(14,4),
    IN decDiscountAmount3 DECIMAL(14,4),
    IN decDiscAvail DECIMAL(14,4),
    IN chrSplitLocation CHAR(3),
    IN chrSplitLot CHAR(5),
    IN chrDetOrTax CHAR(1),
    IN chrLegend CHAR(2),
    IN chrTermsDesc CHAR(25),
    IN decPpdApplied DECIMAL(14,4),
    IN bitVoid BOOLEAN,
    IN bitTransmited BOOLEAN,
    IN chrDiscountAcct CHAR(5),
    IN chrSalesTaxAcct CHAR(5),
    IN decAmountTaxed DECIMAL(14,4),
    IN chrSalesTaxID CHAR(5),
    IN chrFuelTaxID CHAR(2),
    IN intPBKey INT,
    IN chrStatusCode CHAR(1),
    IN chrComment CHAR(30),
    IN chrFullType CHAR(1),
    IN dblSalesTaxRate DECIMAL(14,6),
    IN chrCustomerID CHAR(10))
BEGIN
  INSERT INTO tblDrvSalesTax (ticket_no, tank_no, sdate, amount, quantity, unit_price, uom, description, tankfull, rec_type, loc_no, pay_type, disc_pu, term_code, sales_acct, item_no, card_no, discdesc1, discpu1, discamt1, discdesc2, discpu2, discamt2, discdesc3, discpu3, discamt3, discavail, s_loc, s_lot, detlortax, legend, trm_desc, ppdapplied, void, transmitd, disc_acct, stax_acct, amt_taxed, sales_tax_id, fuel_tax_id, pb_key, chrStatusCode, chrComment, chrFullType, dblSalesTaxRate, patr_no)
  VALUES (chrTicketID, decTankNo, dtBillingDate, decAmount, decQuantity, decUnitPrice, chrUOM, chrDescription, decTankFull, chrRecType, chrDriverID, chrPayType, decDiscountPU, chrTermCode, chrSalesAcct, chrItemID, chrCardNo, chrDiscountDesc1, decDiscountPU1, decDiscountAmount1, chrDiscountDesc2, decDiscountPU2, decDiscountAmount2, chrDiscountDesc3, decDiscountPU3, decDiscountAmount3, decDiscAvail, chrSplitLocation, chrSplitLot, chrDetOrTax, chrLegend, chrTermsDesc, decPpdApplied, bitVoid, bitTransmited, chrDiscountAcct, chrSalesTaxAcct, decAmountTaxed, chrSalesTaxID, chrFuelTaxID, intPBKey, chrStatusCode, chrComment, chrFullType, dblSalesTaxRate, chrCustomerID);
  UPDATE tblDrvBillingHeader h SET h.tax_amount = h.tax_amount + IFNULL(decAmount, 0) WHERE h.ticket_no = chrTicketID;
END //

-- A discount line of a ticket (amount negative for a discount); the ticket's amount takes it.
CREATE OR REPLACE PROCEDURE InsertCashDiscount(
    IN chrTicketID CHAR(9),
    IN decTankNo CHAR(4),
    IN dtBillingDate DATETIME,
    IN decAmount DECIMAL(14,4),
    IN decQuantity DECIMAL(14,4),
    IN decUnitPrice DECIMAL(14,4),
    IN chrUOM CHAR(10),
    IN chrDescription CHAR(30),
    IN decTankFull DECIMAL(14,4),
    IN chrRecType CHAR(1),
    IN chrDriverID CHAR(3),
    IN chrPayType CHAR(4),
    IN decDiscountPU DECIMAL(14,4),
    IN chrTermCode CHAR(2),
    IN chrSalesAcct CHAR(13),
    IN chrItemID CHAR(15),
    IN chrCardNo CHAR(19),
    IN chrDiscountDesc1 CHAR(35),
    IN decDiscountPU1 DECIMAL(14,4),
    IN decDiscountAmount1 DECIMAL(14,4),
    IN chrDiscountDesc2 CHAR(35),
    IN decDiscountPU2 DECIMAL(14,4),
    IN decDiscountAmount2 DECIMAL(14,4),
    IN chrDiscountDesc3 CHAR(35),
    IN decDiscountPU3 DECIMAL(14,4),
    IN decDiscountAmount3 DECIMAL(14,4),
    IN decDiscAvail DECIMAL(14,4),
    IN chrSplitLocation CHAR(3),
    IN chrSplitLot CHAR(5),
    IN chrDetOrTax CHAR(1),
    IN chrLegend CHAR(2),
    IN chrTermsDesc CHAR(25),
    IN decPpdApplied DECIMAL(14,4),
    IN bitVoid BOOLEAN,
    IN bitTransmited BOOLEAN,
    IN chrDiscountAcct CHAR(5),
    IN chrSalesTaxAcct CHAR(5),
    IN decAmountTaxed DECIMAL(14,4),
    IN chrSalesTaxID CHAR(5),
    IN chrFuelTaxID CHAR(2),
    IN intPBKey INT,
    IN chrStatusCode CHAR(1),
    IN chrComment CHAR(30),
    IN chrFullType CHAR(1),
    IN chrCustomerID CHAR(10))
BEGIN
  INSERT INTO tblDrvSalesDiscount (ticket_no, tank_no, sdate, amount, quantity, unit_price, uom, description, tankfull, rec_type, loc_no, pay_type, disc_pu, term_code, sales_acct, item_no, card_no, discdesc1, discpu1, discamt1, discdesc2, discpu2, discamt2, discdesc3, discpu3, discamt3, discavail, s_loc, s_lot, detlortax, legend, trm_desc, ppdapplied, void, transmitd, disc_acct, stax_acct, amt_taxed, sales_tax_id, fuel_tax_id, pb_key, chrStatusCode, chrComment, chrFullType, patr_no)
  VALUES (chrTicketID, decTankNo, dtBillingDate, decAmount, decQuantity, decUnitPrice, chrUOM, chrDescription, decTankFull, chrRecType, chrDriverID, chrPayType, decDiscountPU, chrTermCode, chrSalesAcct, chrItemID, chrCardNo, chrDiscountDesc1, decDiscountPU1, decDiscountAmount1, chrDiscountDesc2, decDiscountPU2, decDiscountAmount2, chrDiscountDesc3, decDiscountPU3, decDiscountAmount3, decDiscAvail, chrSplitLocation, chrSplitLot, chrDetOrTax, chrLegend, chrTermsDesc, decPpdApplied, bitVoid, bitTransmited, chrDiscountAcct, chrSalesTaxAcct, decAmountTaxed, chrSalesTaxID, chrFuelTaxID, intPBKey, chrStatusCode, chrComment, chrFullType, chrCustomerID);
  UPDATE tblDrvBillingHeader h SET h.amount = h.amount + IFNULL(decAmount, 0) WHERE h.ticket_no = chrTicketID;
END //

-- What the truck sold: a bulk item's sold gallons and end inventory, else the carried item's quantity.
CREATE OR REPLACE PROCEDURE UpdateSoldInventory(IN chrDriverID CHAR(3), IN chrItemID CHAR(15), IN decQuantity DECIMAL(14,4))
BEGIN
  IF EXISTS (SELECT 1 FROM tblTankInventory t WHERE t.chrDriverID = chrDriverID AND t.item_no = chrItemID) THEN
    UPDATE tblTankInventory t SET t.sold = t.sold + decQuantity, t.end_inv = t.end_inv - decQuantity
    WHERE t.chrDriverID = chrDriverID AND t.item_no = chrItemID;
  ELSE
    UPDATE tblItemInventory t SET t.decQuantity = t.decQuantity - decQuantity
    WHERE t.chrDriverID = chrDriverID AND t.chrItemID = chrItemID;
  END IF;
END //

-- A ticket number taken: kept by type, and the type's last number in the settings.
CREATE OR REPLACE PROCEDURE UpdateTicketNumber(IN chrTicketID CHAR(9), IN chrType CHAR(10))
BEGIN
  REPLACE INTO tblTicketNumbers (chrType, chrTicketID, dtUsed) VALUES (chrType, chrTicketID, NOW());
  UPDATE tblMstConfig SET chrParamValue = chrTicketID
  WHERE chrID = CASE chrType WHEN 'Invoice' THEN 'last_tick' WHEN 'DelDoc' THEN 'last_deld'
                             WHEN 'Receipt' THEN 'last_rpay' WHEN 'BOL' THEN 'last_ladr' ELSE 'last_tran' END;
END //

-- The sales tax used last, offered first on the next invoice.
CREATE OR REPLACE PROCEDURE UpdateLastUsedSalesTax(IN chrLastUsedSalesTax CHAR(30))
BEGIN
  UPDATE tblMstConfig SET chrParamValue = chrLastUsedSalesTax WHERE chrID = 'last_used_sales_tax';
END //

-- A route stop served: the customer's tank leaves the day's route.
CREATE OR REPLACE PROCEDURE DeleteFromRouteTable(IN chrCustomerID CHAR(10), IN chrTankID CHAR(5))
BEGIN
  DELETE FROM tblDriverRoutes WHERE dmpat = chrCustomerID AND (TRIM(chrTankID) = '' OR dmtank = chrTankID);
END //

-- The comment of a ticket, by comment type (INV invoice, DEL delivery document ...).
CREATE OR REPLACE PROCEDURE InsertInvoiceComment(IN chrTicketNo CHAR(9), IN chrCommentType CHAR(3), IN chrComment CHAR(240))
BEGIN
  REPLACE INTO tblDrvTicketComments (ticket_no, chrCommentType, chrComment, dtBillingDate)
  VALUES (chrTicketNo, chrCommentType, chrComment, NOW());
END //

CREATE OR REPLACE PROCEDURE GetComment(IN chrTicketNumber VARCHAR(50), IN chrCommentType VARCHAR(3), OUT chrComment VARCHAR(200))
BEGIN
  SELECT t.chrComment INTO chrComment FROM tblDrvTicketComments t
  WHERE t.ticket_no = chrTicketNumber AND t.chrCommentType = chrCommentType;
  SET chrComment = IFNULL(chrComment, '');
END //

-- The comment type the ticket prints.
CREATE OR REPLACE PROCEDURE UpdateTicketCommentType(IN chrCommentType CHAR(3), IN chrTicketID CHAR(10))
BEGIN
  UPDATE tblDrvBillingHeader SET chrCommentType = chrCommentType WHERE ticket_no = chrTicketID;
END //

-- The printed invoice (XtraReport4): one row per line of the ticket, each with the heading, the
-- customer, the totals, the ticket message and comment. Legend T = taxable.
CREATE OR REPLACE PROCEDURE GetInvoicePrintDetailXR(IN chrDriverID CHAR(3), IN chrDriverName CHAR(30), IN chrTicketNo CHAR(9),
    IN chrCoopName CHAR(35), IN chrCoopAddr1 CHAR(35), IN chrCoopAddr2 CHAR(35), IN chrBillingTime CHAR(5),
    IN chrCustomerID CHAR(10), IN decInvoiceSubTotal DECIMAL(14,4), IN decSalesTaxOn DECIMAL(14,4),
    IN decSalesTax DECIMAL(14,4), IN decInvoiceTotal DECIMAL(14,4), IN bitShowTank BOOLEAN,
    IN chrCommentType VARCHAR(3), IN chrFirstInvoiceNumber CHAR(9))
BEGIN
  SELECT chrCoopName AS CoopName, chrCoopAddr1 AS CoopAddr1, chrCoopAddr2 AS CoopAddr2, chrTicketNo AS TicketNo,
         d.sdate AS BillingDate, chrBillingTime AS BillingTime, CONCAT_WS(' ', TRIM(chrDriverID), TRIM(chrDriverName)) AS Driver,
         c.cust_id AS CustomerID, TRIM(CONCAT_WS(' ', TRIM(c.fname), TRIM(c.lname))) AS CustomerName,
         IFNULL(c.addr1, '') AS CustomerAddr1, IFNULL(c.addr2, '') AS CustomerAddr2,
         CONCAT(TRIM(IFNULL(c.city, '')), ' ', IFNULL(c.state, ''), ' ', IFNULL(c.zip, '')) AS CustomerCityStZip,
         FORMAT(decInvoiceSubTotal, 2) AS InvoiceSubTotal, FORMAT(decSalesTaxOn, 2) AS SalesTaxOn,
         FORMAT(decSalesTax, 2) AS SalesTax, FORMAT(decInvoiceTotal, 2) AS InvoiceTotal,
         d.item_no AS ItemID, d.intKey AS DetailLine,
         IFNULL((SELECT m.vchrParamValue FROM tblMstConfig m WHERE m.chrID = 'tick_msg'), '') AS TicketMessage,
         IFNULL((SELECT t.chrComment FROM tblDrvTicketComments t WHERE t.ticket_no = chrTicketNo
                 AND t.chrCommentType = chrCommentType), '') AS TicketComment,
         d.intKey, IFNULL(d.term_code, '') AS Term, IFNULL(t.chrDescription, '') AS `Terms Description`,
         TRIM(d.item_no) AS `Item #`, TRIM(d.description) AS Description,
         IFNULL(d.legend, '') AS Legend, FORMAT(d.quantity, 2) AS Quantity,
         FORMAT(d.unit_price, 4) AS `Unit Price`, FORMAT(d.amount, 2) AS `Item Total`,
         IF(bitShowTank, IFNULL(TRIM(d.tank_no), ''), '') AS `Tank #`,
         IF(bitShowTank AND IFNULL(d.tankfull, 0) <> 0, FORMAT(d.tankfull, 1), '') AS `%Full/Gal`,
         IF(d.discamt1 <> 0, CONCAT(TRIM(d.discdesc1), ' ', FORMAT(d.discamt1, 2)), '') AS ItemMessage,
         '' AS MeterStamp1, '' AS MeterStamp11, '' AS MeterStamp2, '' AS MeterStamp21
  FROM (SELECT b.intKey * 2 AS intKey, b.sdate, b.item_no, b.description, b.unit_price, b.amount, b.tank_no, b.term_code,
               b.legend, b.quantity, b.discamt1, b.discdesc1, b.tankfull
        FROM tblDrvBillingDetail b WHERE b.ticket_no = chrTicketNo
        UNION ALL
        -- The fuel tax lines print below the items.
        SELECT 1000000000 + f.intKey, f.sdate, '', f.description, f.unit_price, f.amount, '', '', '', f.quantity, 0, '', 0
        FROM tblDrvSalesTax f WHERE f.ticket_no = chrTicketNo AND IFNULL(TRIM(f.fuel_tax_id), '') <> '') d
  LEFT JOIN tblMstCustomer c ON c.cust_id = chrCustomerID
  LEFT JOIN tblMstTerms t ON t.chrTermsCode = d.term_code
  ORDER BY d.intKey;
END //

-- The terms a driver may offer (all of them for a charge sale; those marked cash when chrCash is Y).
CREATE OR REPLACE PROCEDURE GetTermsList(IN chrDriverID CHAR(3), IN chrCash CHAR(1))
BEGIN
  SELECT t.chrTermsCode AS trtrm, t.chrDescription AS trdesc, IFNULL(t.trpct, 0) AS trpct, t.trtype,
         IFNULL(t.trdays, 0) AS trdays, CONCAT(TRIM(t.chrTermsCode), ' ', TRIM(IFNULL(t.chrDescription, ''))) AS termsname
  FROM tblMstTerms t
  WHERE chrCash <> 'Y' OR IFNULL(t.trcash, 'N') = 'Y'
  ORDER BY t.chrTermsCode;
END //

-- A terms code's type (D discount, C charge ...) and percent.
CREATE OR REPLACE PROCEDURE GetTermsValues(IN chrDriverID CHAR(15), IN chrTerms CHAR(2), OUT chrTermType CHAR(1),
    OUT decTermPercent DECIMAL(6,4))
BEGIN
  SET chrTermType = '', decTermPercent = 0;
  SELECT IFNULL(t.trtype, ''), IFNULL(t.trpct, 0) INTO chrTermType, decTermPercent
  FROM tblMstTerms t WHERE t.chrTermsCode = chrTerms;
END //

-- The terms lines a ticket prints: one per terms code of its item lines, with the percent of
-- the lines' amount it gives (type D) or adds (type C) when paid within its days.
CREATE OR REPLACE PROCEDURE GetTermsTotalDisplay(IN chrDriverID CHAR(3), IN chrTicketID CHAR(9), IN decInvoiceTotal DECIMAL(14,4))
BEGIN
  SELECT MIN(d.intKey) AS DetailLine, t.chrTermsCode AS trtrm, t.chrDescription AS trdesc, IFNULL(t.trpct, 0) AS trpct,
         t.trtype, IFNULL(t.trdays, 0) AS trdays, MIN(d.sdate) AS dtSaleDate,
         ROUND(SUM(d.amount) * IFNULL(t.trpct, 0) / 100, 2) AS Amount,
         CONCAT(TRIM(IFNULL(t.chrDescription, t.chrTermsCode)), ': ',
                IF(t.trtype = 'C', 'add ', 'deduct '), FORMAT(ROUND(SUM(d.amount) * IFNULL(t.trpct, 0) / 100, 2), 2),
                ' if paid within ', IFNULL(t.trdays, 0), ' days') AS termsname
  FROM tblDrvBillingDetail d JOIN tblMstTerms t ON t.chrTermsCode = d.term_code
  WHERE d.ticket_no = chrTicketID AND d.rec_type = 'I' AND IFNULL(t.trpct, 0) <> 0
  GROUP BY t.chrTermsCode, t.chrDescription, t.trpct, t.trtype, t.trdays
  ORDER BY MIN(d.intKey);
END //

-- The discount a ticket's terms give: the type D terms' percent of their lines' amount.
CREATE OR REPLACE PROCEDURE GetTermsDeduction(IN chrDriverId CHAR(3), IN chrTicketId CHAR(9), OUT decReturnValue DECIMAL(14,2))
BEGIN
  SELECT IFNULL(ROUND(SUM(d.amount * IFNULL(t.trpct, 0) / 100), 2), 0) INTO decReturnValue
  FROM tblDrvBillingDetail d JOIN tblMstTerms t ON t.chrTermsCode = d.term_code
  WHERE d.ticket_no = chrTicketId AND d.rec_type = 'I' AND t.trtype = 'D';
END //

-- The terms message printed under the terms lines (setting terms_msg).
CREATE OR REPLACE PROCEDURE GetTermsMessage(OUT vchrTermsMessage VARCHAR(480))
BEGIN
  SELECT IFNULL(m.vchrParamValue, '') INTO vchrTermsMessage FROM tblMstConfig m WHERE m.chrID = 'terms_msg';
  SET vchrTermsMessage = IFNULL(vchrTermsMessage, '');
END //

-- The fuel taxes of each item by state: the tax's description, ledger, units, type, amount.
CREATE OR REPLACE PROCEDURE GetFuelTaxItems()
BEGIN
  SELECT fi.item_no, fi.state, fi.tax_no, IFNULL(fi.exempt, 'N') AS exempt, f.chrDescription AS tax_desc,
         f.tax_ledger, f.tax_units, f.tax_type, IFNULL(f.tax_amount, 0) AS tax_amount, f.ledgerflag
  FROM tblMstFuelTaxItems fi JOIN tblMstFuelTax f ON f.chrFuelTaxID = fi.tax_no
  ORDER BY fi.item_no, fi.tax_no;
END //

-- The customers exempt from a fuel tax on an item.
CREATE OR REPLACE PROCEDURE GetFuelTaxExemptions()
BEGIN
  SELECT e.patr_no, e.item_no, e.state, e.tax_no FROM tblMstFuelTaxExempt e;
END //

-- The item sold in place of an item (its substitute cross-reference), with the description.
CREATE OR REPLACE PROCEDURE CheckSubstituteItem(IN chrItemID CHAR(15), IN chrDriverID CHAR(3), OUT chrSubstituteItem CHAR(15),
    OUT chrSubstituteDesc CHAR(30))
BEGIN
  SET chrSubstituteItem = '', chrSubstituteDesc = '';
  SELECT s.chrSaleItem, IFNULL(i.indesc, '') INTO chrSubstituteItem, chrSubstituteDesc
  FROM tblSubstituteItems s LEFT JOIN tblMstItemMaster1 i ON i.initm = s.chrSaleItem
  WHERE s.chrSubstituteItem = chrItemID AND TRIM(s.chrSaleItem) <> '' LIMIT 1;
  SELECT s.chrSubstituteItem, s.chrSaleItem, i.indesc FROM tblSubstituteItems s
  LEFT JOIN tblMstItemMaster1 i ON i.initm = s.chrSaleItem
  WHERE s.chrSubstituteItem = chrItemID AND TRIM(s.chrSaleItem) <> '';
END //

-- The customer's bookings of an item with what is left on each.
CREATE OR REPLACE PROCEDURE GetCustomerBookings(IN chrDriverID CHAR(3), IN chrCustomerID CHAR(15), IN chrItemID CHAR(15))
BEGIN
  SELECT b.intKey, b.initm, b.bp_no, b.term, b.bkprice, b.BkdAmt, b.AmtDel, b.PpdAmt, b.Used,
         IFNULL(b.BkdAmt, 0) - IFNULL(b.AmtDel, 0) AS Remaining, b.chrTaxable, b.chrContractNo
  FROM tblMstBookings b
  WHERE b.cust_id = chrCustomerID AND b.initm = chrItemID AND (b.dtExpires IS NULL OR b.dtExpires >= CURDATE())
  ORDER BY b.intKey;
END //

-- Where a booked item is taken from (the booking's location).
CREATE OR REPLACE PROCEDURE GetBookingLocation(IN chrCustomerID CHAR(10), OUT chrLocation VARCHAR(3), IN chrItemID VARCHAR(15))
BEGIN
  SET chrLocation = '';
  SELECT IFNULL(b.bp_no, '') INTO chrLocation FROM tblMstBookings b
  WHERE b.cust_id = chrCustomerID AND b.initm = chrItemID ORDER BY b.intKey LIMIT 1;
END //

-- The terms of a booked item.
CREATE OR REPLACE PROCEDURE GetCustomerBookingTerms(IN chrItemID CHAR(15), IN chrCustomerID CHAR(10), OUT chrReturnValue CHAR(2))
BEGIN
  SET chrReturnValue = '';
  SELECT IFNULL(b.term, '') INTO chrReturnValue FROM tblMstBookings b
  WHERE b.cust_id = chrCustomerID AND b.initm = chrItemID ORDER BY b.intKey LIMIT 1;
END //

-- The lots the customer shares (splits) and the customers of each with their percent.
CREATE OR REPLACE PROCEDURE GetCustomerSplits(IN chrCustomerID CHAR(10), IN chrDriverID CHAR(3))
BEGIN
  SELECT s.splot, s.spcust, s.sploc, s.spprct, IFNULL(s.spbook, 'N') AS spbook,
         TRIM(CONCAT_WS(' ', TRIM(c.fname), TRIM(c.lname))) AS chrName
  FROM tblMstSplits s LEFT JOIN tblMstCustomer c ON c.cust_id = s.spcust
  WHERE s.splot IN (SELECT x.splot FROM tblMstSplits x WHERE x.spcust = chrCustomerID)
  ORDER BY s.splot, s.spcust;
END //

-- The customer's notes, one line each.
CREATE OR REPLACE PROCEDURE GetCustomerNotes(IN chrCustomerID CHAR(15))
BEGIN
  SELECT n.intLine AS `Line`, n.comment AS Note FROM tblMstCustomerNotes n
  WHERE n.cust_id = chrCustomerID ORDER BY n.intLine;
END //

-- Whether the customer pays prepaid sales tax (Y/N).
CREATE OR REPLACE PROCEDURE GetPrepaidSalesTaxValue(IN chrCustomerID CHAR(10), OUT chrTax CHAR(1))
BEGIN
  SET chrTax = 'N';
  SELECT IFNULL(c.chrPrepaidTax, 'N') INTO chrTax FROM tblMstCustomer c WHERE c.cust_id = chrCustomerID;
  SELECT cust_id, chrPrepaidTax FROM tblMstCustomer WHERE cust_id = chrCustomerID;
END //

-- A delivery document's header and item lines, as the office's delivery records lay them out.
CREATE OR REPLACE PROCEDURE InsertDeliveryDocumentHeader(IN chrTicketID CHAR(9), IN chrCustomerID CHAR(10), IN decTankNo CHAR(4),
    IN dtBillingDate DATETIME, IN chrRecType CHAR(1), IN chrDriverID CHAR(3), IN decQuantity DECIMAL(14,4),
    IN decUnitPrice DECIMAL(14,4), IN chrTax CHAR(1), IN chrPriceSchd CHAR(1), IN chrOvrDesc CHAR(30), IN chrMinorNo CHAR(30),
    IN chrSupplNo CHAR(4), IN chrOtherNo CHAR(6), IN chrReserved CHAR(6), IN bitTransmited BOOLEAN, IN chrTermCode CHAR(2),
    IN chrDetOrTax CHAR(1), IN chrTranType CHAR(1), IN intPBKey INT, IN chrStatusCode CHAR(1), IN chrComment CHAR(30),
    IN chrItemID CHAR(15))
BEGIN
  INSERT INTO tblDrvDelDocHeader (rec_type, ticket_no, patr_no, tank_no, sdate, loc_no, item_no, quantity, unit_price, tax,
      priceschd, ovr_desc, minor_no, suppl_no, other_no, reserved, terms, detlortax, tran_type, pb_key, chrStatusCode,
      chrComment, transmitd)
  VALUES (chrRecType, chrTicketID, chrCustomerID, decTankNo, dtBillingDate, chrDriverID, chrItemID, decQuantity, decUnitPrice,
      chrTax, chrPriceSchd, chrOvrDesc, chrMinorNo, chrSupplNo, chrOtherNo, chrReserved, chrTermCode, chrDetOrTax, chrTranType,
      intPBKey, chrStatusCode, chrComment, bitTransmited);
  -- The customer served goes to the recent customers.
  INSERT INTO tblRecentCustomers (cust_id) VALUES (chrCustomerID);
END //

CREATE OR REPLACE PROCEDURE InsertDeliveryDocumentDetail(IN chrTicketID CHAR(9), IN chrCustomerID CHAR(10), IN decTankNo CHAR(4),
    IN dtBillingDate DATETIME, IN chrRecType CHAR(1), IN chrDriverID CHAR(3), IN decQuantity DECIMAL(14,4),
    IN decUnitPrice DECIMAL(14,4), IN chrTax CHAR(1), IN chrPriceSchd CHAR(1), IN chrOvrDesc CHAR(30), IN chrMinorNo CHAR(30),
    IN chrSupplNo CHAR(4), IN chrOtherNo CHAR(6), IN chrReserved CHAR(6), IN bitTransmited BOOLEAN, IN chrTermCode CHAR(2),
    IN chrDetOrTax CHAR(1), IN chrTranType CHAR(1), IN intPBKey INT, IN chrStatusCode CHAR(1), IN chrComment CHAR(30),
    IN chrItemID CHAR(15))
BEGIN
  INSERT INTO tblDrvDelDocDetail (rec_type, ticket_no, patr_no, tank_no, sdate, loc_no, item_no, quantity, unit_price, tax,
      priceschd, ovr_desc, minor_no, suppl_no, other_no, reserved, terms, detlortax, tran_type, pb_key, chrStatusCode,
      chrComment, transmitd)
  VALUES (chrRecType, chrTicketID, chrCustomerID, decTankNo, dtBillingDate, chrDriverID, chrItemID, decQuantity, decUnitPrice,
      chrTax, chrPriceSchd, chrOvrDesc, chrMinorNo, chrSupplNo, chrOtherNo, chrReserved, chrTermCode, chrDetOrTax, chrTranType,
      intPBKey, chrStatusCode, chrComment, bitTransmited);
END //

-- A delivery document's tax and discount lines, as the invoice's.
CREATE OR REPLACE PROCEDURE InsertDeliveryDocumentTaxes(IN chrTicketID CHAR(9), IN chrCustomerID CHAR(10), IN decTankNo CHAR(4),
    IN dtBillingDate DATETIME, IN decAmount DECIMAL(14,4), IN decQuantity DECIMAL(14,4), IN decUnitPrice DECIMAL(14,4),
    IN chrUOM CHAR(10), IN chrDescription CHAR(30), IN decTankFull DECIMAL(14,4), IN chrRecType CHAR(1), IN chrDriverID CHAR(3),
    IN chrPayType CHAR(4), IN decDiscountPU DECIMAL(14,4), IN chrTermCode CHAR(2), IN chrSalesAcct CHAR(13), IN chrItemID CHAR(15),
    IN chrCardNo CHAR(19), IN chrDiscountDesc1 CHAR(35), IN decDiscountPU1 DECIMAL(14,4), IN decDiscountAmount1 DECIMAL(14,4),
    IN chrDiscountDesc2 CHAR(35), IN decDiscountPU2 DECIMAL(14,4), IN decDiscountAmount2 DECIMAL(14,4), IN chrDiscountDesc3 CHAR(35),
    IN decDiscountPU3 DECIMAL(14,4), IN decDiscountAmount3 DECIMAL(14,4), IN decDiscAvail DECIMAL(14,4), IN chrSplitLocation CHAR(3),
    IN chrSplitLot CHAR(5), IN chrDetOrTax CHAR(1), IN chrLegend CHAR(2), IN chrTermsDesc CHAR(25), IN decPpdApplied DECIMAL(14,4),
    IN bitVoid BOOLEAN, IN bitTransmited BOOLEAN, IN chrDiscountAcct CHAR(5), IN chrSalesTaxAcct CHAR(5), IN decAmountTaxed DECIMAL(14,4),
    IN chrSalesTaxID CHAR(5), IN chrFuelTaxID CHAR(2), IN intPBKey INT, IN chrStatusCode CHAR(1), IN chrComment CHAR(30),
    IN dblSalesTaxRate DECIMAL(14,6))
BEGIN
  INSERT INTO tblDrvDelDocTaxes (ticket_no, patr_no, tank_no, sdate, amount, quantity, unit_price, uom, description, tankfull,
      rec_type, loc_no, pay_type, disc_pu, term_code, sales_acct, item_no, card_no, discdesc1, discpu1, discamt1, discdesc2,
      discpu2, discamt2, discdesc3, discpu3, discamt3, discavail, s_loc, s_lot, detlortax, legend, trm_desc, ppdapplied, void,
      transmitd, disc_acct, stax_acct, amt_taxed, sales_tax_id, fuel_tax_id, pb_key, chrStatusCode, chrComment, dblSalesTaxRate)
  VALUES (chrTicketID, chrCustomerID, decTankNo, dtBillingDate, decAmount, decQuantity, decUnitPrice, chrUOM, chrDescription,
      decTankFull, chrRecType, chrDriverID, chrPayType, decDiscountPU, chrTermCode, chrSalesAcct, chrItemID, chrCardNo,
      chrDiscountDesc1, decDiscountPU1, decDiscountAmount1, chrDiscountDesc2, decDiscountPU2, decDiscountAmount2, chrDiscountDesc3,
      decDiscountPU3, decDiscountAmount3, decDiscAvail, chrSplitLocation, chrSplitLot, chrDetOrTax, chrLegend, chrTermsDesc,
      decPpdApplied, bitVoid, bitTransmited, chrDiscountAcct, chrSalesTaxAcct, decAmountTaxed, chrSalesTaxID, chrFuelTaxID,
      intPBKey, chrStatusCode, chrComment, dblSalesTaxRate);
END //

-- How a delivery document's lot is shared among up to seven customers.
CREATE OR REPLACE PROCEDURE InsertDeliveryDocumentSplits(IN chrRecType CHAR(1), IN chrTicketNo CHAR(9),
    IN chrPatr1 CHAR(10), IN chrPatr2 CHAR(10), IN chrPatr3 CHAR(10), IN chrPatr4 CHAR(10), IN chrPatr5 CHAR(10),
    IN chrPatr6 CHAR(10), IN chrPatr7 CHAR(10), IN decPatr1Share DECIMAL(7,3), IN decPatr2Share DECIMAL(7,3),
    IN decPatr3Share DECIMAL(7,3), IN decPatr4Share DECIMAL(7,3), IN decPatr5Share DECIMAL(7,3), IN decPatr6Share DECIMAL(7,3),
    IN decPatr7Share DECIMAL(7,3), IN chrPatr1Book CHAR(1), IN chrPatr2Book CHAR(1), IN chrPatr3Book CHAR(1), IN chrPatr4Book CHAR(1),
    IN chrPatr5Book CHAR(1), IN chrPatr6Book CHAR(1), IN chrPatr7Book CHAR(1), IN chrReserved CHAR(25), IN bitTransmitd BOOLEAN)
BEGIN
  INSERT INTO tblDrvDelDocSplits (rec_type, ticket_no, patr1, patr2, patr3, patr4, patr5, patr6, patr7, patr1share, patr2share,
      patr3share, patr4share, patr5share, patr6share, patr7share, patr1book, patr2book, patr3book, patr4book, patr5book,
      patr6book, patr7book, reserved, transmitd)
  VALUES (chrRecType, chrTicketNo, chrPatr1, chrPatr2, chrPatr3, chrPatr4, chrPatr5, chrPatr6, chrPatr7, decPatr1Share,
      decPatr2Share, decPatr3Share, decPatr4Share, decPatr5Share, decPatr6Share, decPatr7Share, chrPatr1Book, chrPatr2Book,
      chrPatr3Book, chrPatr4Book, chrPatr5Book, chrPatr6Book, chrPatr7Book, chrReserved, bitTransmitd);
END //

-- The printed delivery document (XtraReport3): one row per item line with its tax and discount
-- lines; prices and totals only when the document is priced (chrPrintExtendedPrice Y).
CREATE OR REPLACE PROCEDURE GetDelDocPrintDetailxr(IN chrDriverID CHAR(3), IN chrDriverName CHAR(30), IN chrTicketNo CHAR(9),
    IN chrCoopName CHAR(35), IN chrCoopAddr1 CHAR(35), IN chrCoopAddr2 CHAR(35), IN chrBillingTime CHAR(5),
    IN chrCustomerID CHAR(10), IN decInvoiceSubTotal DECIMAL(14,4), IN decSalesTaxOn DECIMAL(14,4),
    IN decSalesTax DECIMAL(14,4), IN decInvoiceTotal DECIMAL(14,4), IN bitShowTank BOOLEAN,
    IN chrCommentType VARCHAR(3), IN chrPrintExtendedPrice CHAR(1), IN chrFirstInvoiceNumber CHAR(9), IN chrPrintFuelTaxes CHAR(1))
BEGIN
  SELECT chrCoopName AS CoopName, chrCoopAddr1 AS CoopAddr1, chrCoopAddr2 AS CoopAddr2, chrTicketNo AS TicketNo,
         l.sdate AS BillingDate, chrBillingTime AS BillingTime, CONCAT_WS(' ', TRIM(chrDriverID), TRIM(chrDriverName)) AS Driver,
         c.cust_id AS CustomerID, TRIM(CONCAT_WS(' ', TRIM(c.fname), TRIM(c.lname))) AS CustomerName,
         IFNULL(c.addr1, '') AS CustomerAddr1, IFNULL(c.addr2, '') AS CustomerAddr2,
         CONCAT(TRIM(IFNULL(c.city, '')), ' ', IFNULL(c.state, ''), ' ', IFNULL(c.zip, '')) AS CustomerCityStZip,
         FORMAT(decInvoiceSubTotal, 2) AS InvoiceSubTotal, FORMAT(decSalesTaxOn, 2) AS SalesTaxOn,
         FORMAT(decSalesTax, 2) AS SalesTax, FORMAT(decInvoiceTotal, 2) AS InvoiceTotal,
         l.item_no AS ItemID, l.intKey AS DetailLine,
         IFNULL((SELECT m.vchrParamValue FROM tblMstConfig m WHERE m.chrID = 'tick_msg'), '') AS TicketMessage,
         IFNULL((SELECT t.chrComment FROM tblDrvTicketComments t WHERE t.ticket_no = chrTicketNo
                 AND t.chrCommentType = chrCommentType), '') AS TicketComment,
         l.intKey, l.item_no AS `Item #`, l.description AS Description, l.legend AS Legend,
         IF(l.quantity IS NULL, '', FORMAT(l.quantity, 2)) AS Quantity,
         IF(chrPrintExtendedPrice = 'Y' AND l.unit_price IS NOT NULL, FORMAT(l.unit_price, 4), '') AS `Unit Price`,
         IF(chrPrintExtendedPrice = 'Y', FORMAT(l.amount, 2), '') AS `Item Total`,
         IF(bitShowTank, IFNULL(l.tank_no, ''), '') AS `Tank #`, '' AS `%Full/Gal`, l.ItemMessage
  FROM (SELECT d.intKey * 2 AS intKey, d.sdate, d.item_no, IFNULL(NULLIF(TRIM(d.ovr_desc), ''), i.indesc) AS description,
               IF(d.tax = 'Y', 'T', '') AS legend, d.quantity, d.unit_price, ROUND(d.quantity * d.unit_price, 2) AS amount,
               d.tank_no, '' AS ItemMessage
        FROM tblDrvDelDocDetail d LEFT JOIN tblMstItemMaster1 i ON i.initm = d.item_no WHERE d.ticket_no = chrTicketNo
        UNION ALL
        SELECT x.intKey * 2 + 1, x.sdate, '', x.description, '', NULL, NULL, x.amount, '', ''
        FROM tblDrvDelDocTaxes x WHERE x.ticket_no = chrTicketNo
          AND (x.fuel_tax_id IS NULL OR TRIM(x.fuel_tax_id) = '' OR chrPrintFuelTaxes = 'Y')) l
  LEFT JOIN tblMstCustomer c ON c.cust_id = chrCustomerID
  ORDER BY l.intKey;
END //

-- The meter readings a ticket's meter stamp prints (MeterStampPrint): one row per reading of the
-- ticket, meter 1 and meter 2 side by side.
CREATE OR REPLACE PROCEDURE GetMeterStampPrint(IN chrTicketNo CHAR(15), IN chrType CHAR(3))
BEGIN
  SELECT CONCAT('Meter ', IFNULL(m.MeterNumber, 1)) AS MeterType1,
         CONCAT('Truck ', TRIM(IFNULL(m.MeterTruckNumber, '')), ' Driver ', TRIM(IFNULL(m.MeterDriverNumber, ''))) AS TruckNoandDriverNo1,
         CONCAT(DATE_FORMAT(m.MeterRecordDate, '%m/%d/%Y'), ' ', TRIM(IFNULL(m.meterRecordTime, ''))) AS SaleDateTime1,
         CONCAT('Start ', FORMAT(IFNULL(m.StartGallons, 0), 1), ' End ', FORMAT(IFNULL(m.EndGallons, 0), 1)) AS StartEndEndGallons1,
         TRIM(CONCAT(TRIM(IFNULL(m.ItemID, '')), ' ', TRIM(IFNULL(i.indesc, '')))) AS ItemDesc1,
         CONCAT('Totalizer ', FORMAT(IFNULL(m.TotalizerRegister, 0), 1)) AS TotalizerRegister1,
         IF(IFNULL(m.ItemID2, '') = '', '', 'Meter 2') AS MeterType2,
         IF(IFNULL(m.ItemID2, '') = '', '', CONCAT('Truck ', TRIM(IFNULL(m.MeterTruckNumber, '')), ' Driver ', TRIM(IFNULL(m.MeterDriverNumber, '')))) AS TruckNoandDriverNo2,
         IF(IFNULL(m.ItemID2, '') = '', '', CONCAT(DATE_FORMAT(m.MeterRecordDate, '%m/%d/%Y'), ' ', TRIM(IFNULL(m.meterRecordTime, '')))) AS SaleDateTime2,
         IF(IFNULL(m.ItemID2, '') = '', '', CONCAT('Start ', FORMAT(IFNULL(m.StartGallons2, 0), 1), ' End ', FORMAT(IFNULL(m.EndGallons2, 0), 1))) AS StartEndEndGallons2,
         IF(IFNULL(m.ItemID2, '') = '', '', TRIM(CONCAT(TRIM(m.ItemID2), ' ', TRIM(IFNULL(i2.indesc, ''))))) AS ItemDesc2,
         IF(IFNULL(m.ItemID2, '') = '', '', CONCAT('Totalizer ', FORMAT(IFNULL(m.TotalizerRegister2, 0), 1))) AS TotalizerRegister2
  FROM tblMeterRecord m LEFT JOIN tblMstItemMaster1 i ON i.initm = m.ItemID LEFT JOIN tblMstItemMaster1 i2 ON i2.initm = m.ItemID2
  WHERE m.TicketNo = chrTicketNo AND m.Type = chrType
  ORDER BY m.intMeterRecordID;
END //

-- The customer search (CustomerSearch, here for the search the Invoice opens): customers whose
-- number or name holds the criteria.
CREATE OR REPLACE PROCEDURE GetCustomerList(IN chrCriteria CHAR(100))
BEGIN
  SELECT '' AS SelectId, c.cust_id,
         TRIM(CONCAT_WS(' ', TRIM(c.fname), TRIM(c.lname))) AS `Customer Name`,
         c.addr1, c.city, c.state
  FROM tblMstCustomer c
  WHERE c.cust_id LIKE CONCAT('%', TRIM(chrCriteria), '%')
     OR CONCAT_WS(' ', TRIM(c.fname), TRIM(c.lname)) LIKE CONCAT('%', TRIM(chrCriteria), '%')
     OR CONCAT_WS(' ', TRIM(c.lname), TRIM(c.fname)) LIKE CONCAT('%', TRIM(chrCriteria), '%')
  ORDER BY c.lname, c.fname;
END //

-- A ticket's comment removed (the invoice closed without saving, or moved to its delivery document).
CREATE OR REPLACE PROCEDURE DeleteComment(IN chrTicketNumber VARCHAR(50))
BEGIN
  DELETE FROM tblDrvTicketComments WHERE ticket_no = chrTicketNumber;
END //

DELIMITER ;
