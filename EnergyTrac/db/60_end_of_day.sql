-- ET2000TS: the procedures End of Day (close the day and the month, the daily sales journal) and
-- Setup > Reprint / Rebuild call (RenroRia clsEndOfDay, clsConfiguration, clsFileTransfer).
USE ET2000TS;
DELIMITER //

-- The day's closing inventory becomes the next day's opening: what the truck holds at the end of
-- the day (the measured inventory when one was entered, else the book end inventory) is carried
-- to beg_inv/open_inv/end_inv, and the day's movements start again from zero.
CREATE OR REPLACE PROCEDURE UpdateClosingInventory(IN chrDriverID CHAR(3))
BEGIN
  UPDATE tblTankInventory
  SET clos_inv = IF(actualinv <> 0, actualinv, end_inv)
  WHERE tblTankInventory.chrDriverID = chrDriverID;
  UPDATE tblTankInventory
  SET beg_inv = clos_inv, open_inv = clos_inv, end_inv = clos_inv, loaded = 0, returned = 0,
      sold = 0, transferred = 0, actualinv = 0, daily_lg = 0
  WHERE tblTankInventory.chrDriverID = chrDriverID;
END //

-- The journal's inventory figures of one item: opening, measured and the day's loss/gain.
CREATE OR REPLACE PROCEDURE UpdateEODInventory(IN chrDriverID CHAR(3), IN chrItemID CHAR(15),
    IN decOpenInv DECIMAL(14,2), IN decActualInv DECIMAL(14,2), IN decDailyLG DECIMAL(14,2))
BEGIN
  UPDATE tblTankInventory SET open_inv = decOpenInv, actualinv = decActualInv, daily_lg = decDailyLG
  WHERE tblTankInventory.chrDriverID = chrDriverID AND item_no = chrItemID;
END //

-- The next day starts without a truck inspection.
CREATE OR REPLACE PROCEDURE UpdateInspectionFlag()
BEGIN
  UPDATE tblMstConfig SET chrParamValue = 'N' WHERE chrID = 'inspection_done';
END //

-- The routes selected for the day are cleared.
CREATE OR REPLACE PROCEDURE DeleteRouteData()
BEGIN
  DELETE FROM tblDriverRoutes;
END //

-- The month's purge (the list CloseCurrentMonthBusiness shows): the documents already sent to the
-- office (a sent ticket's tax and discount lines with it, though AGRIS and SUMMIT are not sent
-- them), the checklists and meter readings of earlier months, and the month-to-date gallons of
-- the driver (the beginning of month balances).
CREATE OR REPLACE PROCEDURE DeleteMonthEndData(IN chrDriverID CHAR(3))
BEGIN
  DELETE FROM tblDrvDelDocTaxes WHERE transmitd = 1;
  DELETE FROM tblDrvDelDocSplits WHERE ticket_no IN (SELECT ticket_no FROM tblDrvDelDocHeader WHERE transmitd = 1);
  DELETE FROM tblDrvDelDocDetail WHERE ticket_no IN (SELECT ticket_no FROM tblDrvDelDocHeader WHERE transmitd = 1);
  DELETE FROM tblDrvDelDocHeader WHERE transmitd = 1;
  DELETE FROM tblVehicleInspection WHERE dtBillingDate < DATE_FORMAT(CURDATE(), '%Y-%m-01');
  DELETE FROM tblHosePipingInspection WHERE currentdate < DATE_FORMAT(CURDATE(), '%Y-%m-01');
  DELETE FROM tblTranDayMonthInspection WHERE currentdate < DATE_FORMAT(CURDATE(), '%Y-%m-01');
  DELETE FROM tblDrvTransfers WHERE transmitd = 1;
  DELETE FROM tblBillOfLadingDetail WHERE ticket_no IN (SELECT ticket_no FROM tblBillOfLading WHERE transmitd = 1);
  DELETE FROM tblBillOfLading WHERE transmitd = 1;
  DELETE FROM tblDrvReceipts WHERE transmitd = 1;
  DELETE FROM tblDrvBillingDetail WHERE transmitd = 1;
  DELETE FROM tblDrvSalesDiscount WHERE transmitd = 1 OR ticket_no IN (SELECT ticket_no FROM tblDrvBillingHeader WHERE transmitd = 1);
  DELETE FROM tblDrvSalesTax WHERE transmitd = 1 OR ticket_no IN (SELECT ticket_no FROM tblDrvBillingHeader WHERE transmitd = 1);
  DELETE FROM tblDrvBillingHeader WHERE transmitd = 1;
  DELETE FROM tblMeterRecord WHERE MeterRecordDate < DATE_FORMAT(CURDATE(), '%Y-%m-01');
  DELETE FROM tblDrvTicketComments WHERE transmitd = 1;
  DELETE FROM tblMTDGallons WHERE tblMTDGallons.chrDriverID = chrDriverID;
END //

-- The date of the backup just taken: the billing date.
CREATE OR REPLACE PROCEDURE UpdateLastBackupDate()
BEGIN
  UPDATE tblMstConfig
  SET chrParamValue = (SELECT v FROM (SELECT chrParamValue AS v FROM tblMstConfig WHERE chrID = 'bill_date') AS b)
  WHERE chrID = 'last_backup_date';
END //

-- The tank wagon's items with the day's figures; bitCurrentBOL: only the items of a bill of
-- lading of the billing date.
CREATE OR REPLACE PROCEDURE GetSalesJournalInventory(IN chrDriverID CHAR(3), IN dtBillingDate DATETIME,
    IN bitCurrentBOL BOOLEAN)
BEGIN
  SELECT t.item_no, i.indesc, t.open_inv, t.clos_inv, t.actualinv, t.daily_lg, t.beg_inv, t.loaded,
         t.returned, t.end_inv
  FROM tblTankInventory t LEFT JOIN tblMstItemMaster1 i ON i.initm = t.item_no
  WHERE t.chrDriverID = chrDriverID
    AND (NOT bitCurrentBOL OR t.item_no IN (SELECT d.item_no FROM tblBillOfLadingDetail d
           JOIN tblBillOfLading b ON b.ticket_no = d.ticket_no
           WHERE b.void = 0 AND DATE(b.load_date) = DATE(dtBillingDate)))
  ORDER BY t.item_no;
END //

-- Gallons sold per item on the billing date (invoice lines not voided).
CREATE OR REPLACE PROCEDURE GetSalesJournalSales(IN dtBillingDate DATETIME)
BEGIN
  SELECT item_no, SUM(quantity) AS quantity FROM tblDrvBillingDetail
  WHERE void = 0 AND DATE(sdate) = DATE(dtBillingDate) AND item_no IS NOT NULL
  GROUP BY item_no ORDER BY item_no;
END //

-- The transfers of the billing date, one row each (not voided).
CREATE OR REPLACE PROCEDURE GetSalesJournalTransfers(IN dtBillingDate DATETIME)
BEGIN
  SELECT t.intKey AS `Key`, t.item_no AS ItemID, i.indesc AS ItemDesc, t.quantity AS Quantity,
         t.from_loc AS FromLoc, t.to_loc AS ToLoc, t.to_sub_loc AS ToSubLoc, t.comment AS Comment,
         t.tdate AS BillingDate, t.item_no, t.quantity
  FROM tblDrvTransfers t LEFT JOIN tblMstItemMaster1 i ON i.initm = t.item_no
  WHERE t.void = 0 AND DATE(t.tdate) = DATE(dtBillingDate)
  ORDER BY t.intKey;
END //

-- The daily sales journal's lines, section by section (a comma list of SALES, RCPT, TRAN, GAL,
-- REMIT, MTD), from the rows of the billing date, with the header and the balance figures the
-- caller hands in on every row (the columns the journal printers read).
CREATE OR REPLACE PROCEDURE SalesJournalPrint(IN chrSections VARCHAR(40), IN chrDriverID CHAR(3),
    IN chrDriver CHAR(40), IN chrCoopName CHAR(35), IN chrCoopAddr1 CHAR(35), IN chrCoopAddr2 CHAR(35),
    IN chrBillingTime CHAR(5), IN dtBillingDate DATETIME, IN decBalYesterday DECIMAL(14,2), IN decReturned DECIMAL(14,2), IN decTotalSales DECIMAL(14,2),
    IN decTotalTransfers DECIMAL(14,2), IN decTotalAccountFor DECIMAL(14,2), IN decAmountLoaded DECIMAL(14,2),
    IN decBalEndOfDay DECIMAL(14,2), IN decActualInventory DECIMAL(14,2), IN decOverShort DECIMAL(14,2),
    IN bitMTDPrint BOOLEAN)
BEGIN
  DECLARE d DATE DEFAULT DATE(dtBillingDate);
  DROP TEMPORARY TABLE IF EXISTS tmpSalesJournal;
  CREATE TEMPORARY TABLE tmpSalesJournal (intKey INT NOT NULL AUTO_INCREMENT PRIMARY KEY, DetailLine VARCHAR(200));
  IF FIND_IN_SET('SALES', chrSections) THEN
    INSERT INTO tmpSalesJournal (DetailLine) VALUES ('SALES'),
      (CONCAT(RPAD('Ticket', 11, ' '), RPAD('Customer', 12, ' '), RPAD('Pay', 5, ' '), LPAD('Gallons', 14, ' '), LPAD('Amount', 14, ' ')));
    INSERT INTO tmpSalesJournal (DetailLine)
      SELECT CONCAT(RPAD(h.ticket_no, 11, ' '), RPAD(IFNULL(h.patr_no, ''), 12, ' '), RPAD(IFNULL(h.pay_type, ''), 5, ' '),
                    LPAD(FORMAT(IFNULL((SELECT SUM(b.quantity) FROM tblDrvBillingDetail b WHERE b.ticket_no = h.ticket_no AND b.void = 0), 0), 2), 14, ' '),
                    LPAD(FORMAT(IFNULL(h.amount, 0), 2), 14, ' '))
      FROM tblDrvBillingHeader h
      WHERE h.void = 0 AND DATE(h.bdate) = d AND (h.driver_no = chrDriverID OR h.driver_no IS NULL)
      ORDER BY h.ticket_no;
    INSERT INTO tmpSalesJournal (DetailLine)
      SELECT CONCAT(RPAD(CONCAT('Total sales: ', COUNT(*)), 28, ' '),
                    LPAD(FORMAT(IFNULL(SUM((SELECT SUM(b.quantity) FROM tblDrvBillingDetail b WHERE b.ticket_no = h.ticket_no AND b.void = 0)), 0), 2), 14, ' '),
                    LPAD(FORMAT(IFNULL(SUM(h.amount), 0), 2), 14, ' '))
      FROM tblDrvBillingHeader h
      WHERE h.void = 0 AND DATE(h.bdate) = d AND (h.driver_no = chrDriverID OR h.driver_no IS NULL);
  END IF;
  IF FIND_IN_SET('RCPT', chrSections) THEN
    INSERT INTO tmpSalesJournal (DetailLine) VALUES (''), ('RECEIPTS');
    INSERT INTO tmpSalesJournal (DetailLine)
      SELECT CONCAT(RPAD(r.ticket_no, 11, ' '), RPAD(IFNULL(r.patr_no, ''), 12, ' '),
                    RPAD(IFNULL(r.chrPayTypeDesc, IFNULL(r.pay_type, '')), 21, ' '), LPAD(FORMAT(IFNULL(r.amount, 0), 2), 12, ' '))
      FROM tblDrvReceipts r WHERE r.void = 0 AND DATE(r.sdate) = d ORDER BY r.ticket_no;
    INSERT INTO tmpSalesJournal (DetailLine)
      SELECT CONCAT(RPAD(CONCAT('Total receipts: ', COUNT(*)), 44, ' '), LPAD(FORMAT(IFNULL(SUM(r.amount), 0), 2), 12, ' '))
      FROM tblDrvReceipts r WHERE r.void = 0 AND DATE(r.sdate) = d;
  END IF;
  IF FIND_IN_SET('TRAN', chrSections) THEN
    INSERT INTO tmpSalesJournal (DetailLine) VALUES (''), ('TRANSFERS');
    INSERT INTO tmpSalesJournal (DetailLine)
      SELECT CONCAT(RPAD(t.ticket_no, 11, ' '), RPAD(IFNULL(t.item_no, ''), 16, ' '), RPAD(IFNULL(t.from_loc, ''), 5, ' '),
                    RPAD(IFNULL(t.to_loc, ''), 5, ' '), LPAD(FORMAT(IFNULL(t.quantity, 0), 2), 14, ' '))
      FROM tblDrvTransfers t WHERE t.void = 0 AND DATE(t.tdate) = d ORDER BY t.ticket_no;
    INSERT INTO tmpSalesJournal (DetailLine)
      SELECT CONCAT(RPAD(CONCAT('Total transfers: ', COUNT(*)), 37, ' '), LPAD(FORMAT(IFNULL(SUM(t.quantity), 0), 2), 14, ' '))
      FROM tblDrvTransfers t WHERE t.void = 0 AND DATE(t.tdate) = d;
  END IF;
  IF FIND_IN_SET('GAL', chrSections) THEN
    INSERT INTO tmpSalesJournal (DetailLine) VALUES (''), ('GALLONS'),
      (CONCAT(RPAD('Item', 16, ' '), LPAD('Sold', 14, ' '), LPAD('Transferred', 14, ' ')));
    INSERT INTO tmpSalesJournal (DetailLine)
      SELECT CONCAT(RPAD(g.item_no, 16, ' '), LPAD(FORMAT(SUM(g.sold), 2), 14, ' '), LPAD(FORMAT(SUM(g.moved), 2), 14, ' '))
      FROM (SELECT item_no, quantity AS sold, 0 AS moved FROM tblDrvBillingDetail WHERE void = 0 AND DATE(sdate) = d AND item_no IS NOT NULL
            UNION ALL
            SELECT item_no, 0, quantity FROM tblDrvTransfers WHERE void = 0 AND DATE(tdate) = d AND item_no IS NOT NULL) g
      GROUP BY g.item_no ORDER BY g.item_no;
    INSERT INTO tmpSalesJournal (DetailLine) VALUES
      (CONCAT(RPAD('Balance yesterday', 24, ' '), LPAD(FORMAT(IFNULL(decBalYesterday, 0), 2), 14, ' '))),
      (CONCAT(RPAD('Amount loaded', 24, ' '), LPAD(FORMAT(IFNULL(decAmountLoaded, 0), 2), 14, ' '))),
      (CONCAT(RPAD('Returned', 24, ' '), LPAD(FORMAT(IFNULL(decReturned, 0), 2), 14, ' '))),
      (CONCAT(RPAD('Total sales', 24, ' '), LPAD(FORMAT(IFNULL(decTotalSales, 0), 2), 14, ' '))),
      (CONCAT(RPAD('Total transfers', 24, ' '), LPAD(FORMAT(IFNULL(decTotalTransfers, 0), 2), 14, ' '))),
      (CONCAT(RPAD('Total accounted for', 24, ' '), LPAD(FORMAT(IFNULL(decTotalAccountFor, 0), 2), 14, ' '))),
      (CONCAT(RPAD('Balance end of day', 24, ' '), LPAD(FORMAT(IFNULL(decBalEndOfDay, 0), 2), 14, ' '))),
      (CONCAT(RPAD('Actual inventory', 24, ' '), LPAD(FORMAT(IFNULL(decActualInventory, 0), 2), 14, ' '))),
      (CONCAT(RPAD('Over/Short', 24, ' '), LPAD(FORMAT(IFNULL(decOverShort, 0), 2), 14, ' ')));
  END IF;
  IF FIND_IN_SET('REMIT', chrSections) THEN
    INSERT INTO tmpSalesJournal (DetailLine) VALUES (''), ('REMITTANCE');
    INSERT INTO tmpSalesJournal (DetailLine)
      SELECT CONCAT(RPAD(p.kind, 24, ' '), LPAD(FORMAT(SUM(p.amount), 2), 14, ' '))
      FROM (SELECT CONCAT('Sales paid ', IFNULL(pay_type, '')) AS kind, amount FROM tblDrvBillingHeader
            WHERE void = 0 AND DATE(bdate) = d AND IFNULL(pay_type, '') <> '' AND (driver_no = chrDriverID OR driver_no IS NULL)
            UNION ALL
            SELECT IFNULL(chrPayTypeDesc, IFNULL(pay_type, '')), amount FROM tblDrvReceipts WHERE void = 0 AND DATE(sdate) = d) p
      GROUP BY p.kind ORDER BY p.kind;
    INSERT INTO tmpSalesJournal (DetailLine)
      SELECT CONCAT(RPAD('Total remittance', 24, ' '), LPAD(FORMAT(IFNULL(SUM(p.amount), 0), 2), 14, ' '))
      FROM (SELECT amount FROM tblDrvBillingHeader
            WHERE void = 0 AND DATE(bdate) = d AND IFNULL(pay_type, '') <> '' AND (driver_no = chrDriverID OR driver_no IS NULL)
            UNION ALL
            SELECT amount FROM tblDrvReceipts WHERE void = 0 AND DATE(sdate) = d) p;
  END IF;
  -- The month of the billing date up to it; the MTD summary alone (a month's first day given)
  -- the whole month, and no rows at all when the month has none.
  IF FIND_IN_SET('MTD', chrSections) OR bitMTDPrint THEN
    IF chrSections = 'MTD' THEN SET d = LAST_DAY(d); END IF;
    INSERT INTO tmpSalesJournal (DetailLine) VALUES (''), (CONCAT('MONTH TO DATE GALLONS ', DATE_FORMAT(d, '%m/01/%Y'), ' - ', DATE_FORMAT(d, '%m/%d/%Y'))),
      (CONCAT(RPAD('Item', 16, ' '), LPAD('Sold', 14, ' '), LPAD('Transferred', 14, ' ')));
    INSERT INTO tmpSalesJournal (DetailLine)
      SELECT CONCAT(RPAD(g.item_no, 16, ' '), LPAD(FORMAT(SUM(g.sold), 2), 14, ' '), LPAD(FORMAT(SUM(g.moved), 2), 14, ' '))
      FROM (SELECT item_no, quantity AS sold, 0 AS moved FROM tblDrvBillingDetail
            WHERE void = 0 AND DATE(sdate) BETWEEN DATE_FORMAT(d, '%Y-%m-01') AND d AND item_no IS NOT NULL
            UNION ALL
            SELECT item_no, 0, quantity FROM tblDrvTransfers
            WHERE void = 0 AND DATE(tdate) BETWEEN DATE_FORMAT(d, '%Y-%m-01') AND d AND item_no IS NOT NULL) g
      GROUP BY g.item_no ORDER BY g.item_no;
    IF chrSections = 'MTD' AND ROW_COUNT() <= 0 THEN DELETE FROM tmpSalesJournal; END IF;
  END IF;
  SELECT j.intKey, chrCoopName AS CoopName, chrCoopAddr1 AS CoopAddr1, chrCoopAddr2 AS CoopAddr2,
         DATE_FORMAT(d, '%m/%d/%Y') AS BillingDate, chrBillingTime AS BillingTime, chrDriver AS Driver,
         j.DetailLine, decBalYesterday AS BalYesterday, decReturned AS TotalReturned, decTotalSales AS TotalSales,
         decTotalTransfers AS TotalTransfers, decTotalAccountFor AS TotalAccountFor, decAmountLoaded AS AmountLoaded,
         decBalEndOfDay AS BalEndOfDay, decActualInventory AS ActualInventory, decOverShort AS OverShort
  FROM tmpSalesJournal j ORDER BY j.intKey;
  DROP TEMPORARY TABLE tmpSalesJournal;
END //

-- The end of day journal as PrintDailySalesJournalReport prints it: every section.
CREATE OR REPLACE PROCEDURE GetSalesJournalRemittancePrintDetail(IN chrDriverID CHAR(3), IN chrDriver CHAR(40), IN chrCoopName CHAR(35),
    IN chrCoopAddr1 CHAR(35), IN chrCoopAddr2 CHAR(35), IN chrBillingTime CHAR(5), IN dtBillingDate DATETIME,
    IN dtSystemDate DATETIME, IN decBalYesterday DECIMAL(14,2), IN decReturned DECIMAL(14,2), IN decTotalSales DECIMAL(14,2),
    IN decTotalTransfers DECIMAL(14,2), IN decTotalAccountFor DECIMAL(14,2), IN decAmountLoaded DECIMAL(14,2),
    IN decBalEndOfDay DECIMAL(14,2), IN decActualInventory DECIMAL(14,2), IN decOverShort DECIMAL(14,2),
    IN bitMTDPrint BOOLEAN, IN chrHostType CHAR(10))
BEGIN
  CALL SalesJournalPrint('SALES,RCPT,TRAN,GAL,REMIT', chrDriverID, chrDriver, chrCoopName, chrCoopAddr1, chrCoopAddr2,
      chrBillingTime, dtBillingDate, decBalYesterday, decReturned, decTotalSales, decTotalTransfers, decTotalAccountFor, decAmountLoaded, decBalEndOfDay, decActualInventory, decOverShort, bitMTDPrint);
END //

-- The journal's gallons section.
CREATE OR REPLACE PROCEDURE GetSalesJournalGalPrintDetail(IN chrDriverID CHAR(3), IN chrDriver CHAR(40), IN chrCoopName CHAR(35),
    IN chrCoopAddr1 CHAR(35), IN chrCoopAddr2 CHAR(35), IN chrBillingTime CHAR(5), IN dtBillingDate DATETIME,
    IN dtSystemDate DATETIME, IN decBalYesterday DECIMAL(14,2), IN decReturned DECIMAL(14,2), IN decTotalSales DECIMAL(14,2),
    IN decTotalTransfers DECIMAL(14,2), IN decTotalAccountFor DECIMAL(14,2), IN decAmountLoaded DECIMAL(14,2),
    IN decBalEndOfDay DECIMAL(14,2), IN decActualInventory DECIMAL(14,2), IN decOverShort DECIMAL(14,2),
    IN bitMTDPrint BOOLEAN, IN chrHostType CHAR(10))
BEGIN
  CALL SalesJournalPrint('GAL', chrDriverID, chrDriver, chrCoopName, chrCoopAddr1, chrCoopAddr2,
      chrBillingTime, dtBillingDate, decBalYesterday, decReturned, decTotalSales, decTotalTransfers, decTotalAccountFor, decAmountLoaded, decBalEndOfDay, decActualInventory, decOverShort, bitMTDPrint);
END //

-- The journal's sales section.
CREATE OR REPLACE PROCEDURE GetSalesJournalSalesPrintDetail(IN chrDriverID CHAR(3), IN chrDriver CHAR(40), IN chrCoopName CHAR(35),
    IN chrCoopAddr1 CHAR(35), IN chrCoopAddr2 CHAR(35), IN chrBillingTime CHAR(5), IN dtBillingDate DATETIME,
    IN dtSystemDate DATETIME, IN decBalYesterday DECIMAL(14,2), IN decReturned DECIMAL(14,2), IN decTotalSales DECIMAL(14,2),
    IN decTotalTransfers DECIMAL(14,2), IN decTotalAccountFor DECIMAL(14,2), IN decAmountLoaded DECIMAL(14,2),
    IN decBalEndOfDay DECIMAL(14,2), IN decActualInventory DECIMAL(14,2), IN decOverShort DECIMAL(14,2),
    IN bitMTDPrint BOOLEAN, IN chrHostType CHAR(10))
BEGIN
  CALL SalesJournalPrint('SALES', chrDriverID, chrDriver, chrCoopName, chrCoopAddr1, chrCoopAddr2,
      chrBillingTime, dtBillingDate, decBalYesterday, decReturned, decTotalSales, decTotalTransfers, decTotalAccountFor, decAmountLoaded, decBalEndOfDay, decActualInventory, decOverShort, bitMTDPrint);
END //

-- The journal's sales section (the grid's rows).
CREATE OR REPLACE PROCEDURE GetSalesJournalSalesGridDetail(IN chrDriverID CHAR(3), IN chrDriver CHAR(40), IN chrCoopName CHAR(35),
    IN chrCoopAddr1 CHAR(35), IN chrCoopAddr2 CHAR(35), IN chrBillingTime CHAR(5), IN dtBillingDate DATETIME,
    IN dtSystemDate DATETIME, IN decBalYesterday DECIMAL(14,2), IN decReturned DECIMAL(14,2), IN decTotalSales DECIMAL(14,2),
    IN decTotalTransfers DECIMAL(14,2), IN decTotalAccountFor DECIMAL(14,2), IN decAmountLoaded DECIMAL(14,2),
    IN decBalEndOfDay DECIMAL(14,2), IN decActualInventory DECIMAL(14,2), IN decOverShort DECIMAL(14,2),
    IN bitMTDPrint BOOLEAN, IN chrHostType CHAR(10))
BEGIN
  CALL SalesJournalPrint('SALES', chrDriverID, chrDriver, chrCoopName, chrCoopAddr1, chrCoopAddr2,
      chrBillingTime, dtBillingDate, decBalYesterday, decReturned, decTotalSales, decTotalTransfers, decTotalAccountFor, decAmountLoaded, decBalEndOfDay, decActualInventory, decOverShort, bitMTDPrint);
END //

-- The journal's receipts and remittance.
CREATE OR REPLACE PROCEDURE GetSalesJournalReceiptPrintDetail(IN chrDriverID CHAR(3), IN chrDriver CHAR(40), IN chrCoopName CHAR(35),
    IN chrCoopAddr1 CHAR(35), IN chrCoopAddr2 CHAR(35), IN chrBillingTime CHAR(5), IN dtBillingDate DATETIME,
    IN dtSystemDate DATETIME, IN decBalYesterday DECIMAL(14,2), IN decReturned DECIMAL(14,2), IN decTotalSales DECIMAL(14,2),
    IN decTotalTransfers DECIMAL(14,2), IN decTotalAccountFor DECIMAL(14,2), IN decAmountLoaded DECIMAL(14,2),
    IN decBalEndOfDay DECIMAL(14,2), IN decActualInventory DECIMAL(14,2), IN decOverShort DECIMAL(14,2),
    IN bitMTDPrint BOOLEAN, IN chrHostType CHAR(10))
BEGIN
  CALL SalesJournalPrint('RCPT,REMIT', chrDriverID, chrDriver, chrCoopName, chrCoopAddr1, chrCoopAddr2,
      chrBillingTime, dtBillingDate, decBalYesterday, decReturned, decTotalSales, decTotalTransfers, decTotalAccountFor, decAmountLoaded, decBalEndOfDay, decActualInventory, decOverShort, bitMTDPrint);
END //

-- Rebuild Sales Journal: the gallons section of a past date.
CREATE OR REPLACE PROCEDURE GetSalesJournalGalPrintRebuild(IN chrCoopName CHAR(35), IN chrCoopAddr1 CHAR(35), IN chrCoopAddr2 CHAR(35),
    IN dtBillingDate DATETIME, IN chrBillingTime CHAR(5), IN chrDriver CHAR(40), IN chrDriverID CHAR(3),
    IN decBalYesterday DECIMAL(14,2), IN decReturned DECIMAL(14,2), IN decTotalSales DECIMAL(14,2),
    IN decTotalTransfers DECIMAL(14,2), IN decTotalAccountFor DECIMAL(14,2), IN decAmountLoaded DECIMAL(14,2),
    IN decBalEndOfDay DECIMAL(14,2), IN decActualInventory DECIMAL(14,2), IN decOverShort DECIMAL(14,2),
    IN dtSystemDate DATETIME, IN chrHostType CHAR(10), IN bitMTDPrint BOOLEAN)
BEGIN
  CALL SalesJournalPrint('GAL', chrDriverID, chrDriver, chrCoopName, chrCoopAddr1, chrCoopAddr2,
      chrBillingTime, dtBillingDate, decBalYesterday, decReturned, decTotalSales, decTotalTransfers, decTotalAccountFor, decAmountLoaded, decBalEndOfDay, decActualInventory, decOverShort, bitMTDPrint);
END //

-- Rebuild Sales Journal: the sales section of a past date.
CREATE OR REPLACE PROCEDURE GetSalesJournalSalesPrintRebuild(IN chrCoopName CHAR(35), IN chrCoopAddr1 CHAR(35), IN chrCoopAddr2 CHAR(35),
    IN dtBillingDate DATETIME, IN chrBillingTime CHAR(5), IN chrDriver CHAR(40), IN chrDriverID CHAR(3),
    IN decBalYesterday DECIMAL(14,2), IN decReturned DECIMAL(14,2), IN decTotalSales DECIMAL(14,2),
    IN decTotalTransfers DECIMAL(14,2), IN decTotalAccountFor DECIMAL(14,2), IN decAmountLoaded DECIMAL(14,2),
    IN decBalEndOfDay DECIMAL(14,2), IN decActualInventory DECIMAL(14,2), IN decOverShort DECIMAL(14,2),
    IN dtSystemDate DATETIME, IN chrHostType CHAR(10), IN bitMTDPrint BOOLEAN)
BEGIN
  CALL SalesJournalPrint('SALES', chrDriverID, chrDriver, chrCoopName, chrCoopAddr1, chrCoopAddr2,
      chrBillingTime, dtBillingDate, decBalYesterday, decReturned, decTotalSales, decTotalTransfers, decTotalAccountFor, decAmountLoaded, decBalEndOfDay, decActualInventory, decOverShort, bitMTDPrint);
END //

-- Rebuild Sales Journal: the sales grid of a past date.
CREATE OR REPLACE PROCEDURE GetSalesJournalSalesGridRebuild(IN chrCoopName CHAR(35), IN chrCoopAddr1 CHAR(35), IN chrCoopAddr2 CHAR(35),
    IN dtBillingDate DATETIME, IN chrBillingTime CHAR(5), IN chrDriver CHAR(40), IN chrDriverID CHAR(3),
    IN decBalYesterday DECIMAL(14,2), IN decReturned DECIMAL(14,2), IN decTotalSales DECIMAL(14,2),
    IN decTotalTransfers DECIMAL(14,2), IN decTotalAccountFor DECIMAL(14,2), IN decAmountLoaded DECIMAL(14,2),
    IN decBalEndOfDay DECIMAL(14,2), IN decActualInventory DECIMAL(14,2), IN decOverShort DECIMAL(14,2),
    IN dtSystemDate DATETIME, IN chrHostType CHAR(10), IN bitMTDPrint BOOLEAN)
BEGIN
  CALL SalesJournalPrint('SALES', chrDriverID, chrDriver, chrCoopName, chrCoopAddr1, chrCoopAddr2,
      chrBillingTime, dtBillingDate, decBalYesterday, decReturned, decTotalSales, decTotalTransfers, decTotalAccountFor, decAmountLoaded, decBalEndOfDay, decActualInventory, decOverShort, bitMTDPrint);
END //

-- Rebuild Sales Journal: receipts and remittance of a past date.
CREATE OR REPLACE PROCEDURE GetSalesJournalReceiptPrintRebuild(IN chrCoopName CHAR(35), IN chrCoopAddr1 CHAR(35), IN chrCoopAddr2 CHAR(35),
    IN dtBillingDate DATETIME, IN chrBillingTime CHAR(5), IN chrDriver CHAR(40), IN chrDriverID CHAR(3),
    IN decBalYesterday DECIMAL(14,2), IN decReturned DECIMAL(14,2), IN decTotalSales DECIMAL(14,2),
    IN decTotalTransfers DECIMAL(14,2), IN decTotalAccountFor DECIMAL(14,2), IN decAmountLoaded DECIMAL(14,2),
    IN decBalEndOfDay DECIMAL(14,2), IN decActualInventory DECIMAL(14,2), IN decOverShort DECIMAL(14,2),
    IN dtSystemDate DATETIME, IN chrHostType CHAR(10), IN bitMTDPrint BOOLEAN)
BEGIN
  CALL SalesJournalPrint('RCPT,REMIT', chrDriverID, chrDriver, chrCoopName, chrCoopAddr1, chrCoopAddr2,
      chrBillingTime, dtBillingDate, decBalYesterday, decReturned, decTotalSales, decTotalTransfers, decTotalAccountFor, decAmountLoaded, decBalEndOfDay, decActualInventory, decOverShort, bitMTDPrint);
END //

-- Reprint Sales Journal's month-to-date gallon summary: sold and transferred per item from the
-- first of the billing month to the billing date.
CREATE OR REPLACE PROCEDURE GetMTDGallonSummary(IN chrCoopName CHAR(35), IN chrCoopAddr1 CHAR(35), IN chrCoopAddr2 CHAR(35),
    IN chrBillingTime CHAR(5), IN dtBillingDate DATETIME, IN decBalYesterday DECIMAL(14,2), IN decReturned DECIMAL(14,2), IN decTotalSales DECIMAL(14,2),
    IN decTotalTransfers DECIMAL(14,2), IN decTotalAccountFor DECIMAL(14,2), IN decAmountLoaded DECIMAL(14,2),
    IN decBalEndOfDay DECIMAL(14,2), IN decActualInventory DECIMAL(14,2), IN decOverShort DECIMAL(14,2),
    IN chrDriverID CHAR(3), IN chrDriver CHAR(40), IN dtSystemDate DATETIME, IN bitNewReport BOOLEAN, IN intKey INT)
BEGIN
  CALL SalesJournalPrint('MTD', chrDriverID, chrDriver, chrCoopName, chrCoopAddr1, chrCoopAddr2,
      chrBillingTime, dtBillingDate, decBalYesterday, decReturned, decTotalSales, decTotalTransfers, decTotalAccountFor, decAmountLoaded, decBalEndOfDay, decActualInventory, decOverShort, FALSE);
END //

-- The inter-company transfers report: the transfers of the billing date.
CREATE OR REPLACE PROCEDURE GetTransfersPrintDetail(IN chrCoopName CHAR(35), IN chrCoopAddr1 CHAR(35),
    IN chrCoopAddr2 CHAR(35), IN chrBillingTime CHAR(5), IN dtBillingDate DATETIME, IN decBalYesterday DECIMAL(14,2), IN decReturned DECIMAL(14,2), IN decTotalSales DECIMAL(14,2),
    IN decTotalTransfers DECIMAL(14,2), IN decTotalAccountFor DECIMAL(14,2), IN decAmountLoaded DECIMAL(14,2),
    IN decBalEndOfDay DECIMAL(14,2), IN decActualInventory DECIMAL(14,2), IN decOverShort DECIMAL(14,2),
    IN chrDriverID CHAR(3), IN chrDriver CHAR(40))
BEGIN
  CALL SalesJournalPrint('TRAN', chrDriverID, chrDriver, chrCoopName, chrCoopAddr1, chrCoopAddr2,
      chrBillingTime, dtBillingDate, decBalYesterday, decReturned, decTotalSales, decTotalTransfers, decTotalAccountFor, decAmountLoaded, decBalEndOfDay, decActualInventory, decOverShort, FALSE);
END //

-- The tables File Transfer sends or receives (tblSendReceiveList) for the host, in their order;
-- RecordCount: the rows of a Send table not yet transmitted.
CREATE OR REPLACE PROCEDURE GetSendReceiveData(IN chrSendReceiveType CHAR(10), IN chrHostType CHAR(10))
BEGIN
  DECLARE done INT DEFAULT 0;
  DECLARE t CHAR(30);
  DECLARE c CURSOR FOR SELECT l.TableName FROM tblSendReceiveList l
    JOIN information_schema.COLUMNS k ON k.TABLE_SCHEMA = DATABASE() AND k.TABLE_NAME = l.TableName AND k.COLUMN_NAME = 'transmitd'
    WHERE l.TableType = chrSendReceiveType AND l.chrHostType IN ('', IFNULL(chrHostType, ''));
  DECLARE CONTINUE HANDLER FOR NOT FOUND SET done = 1;
  DROP TEMPORARY TABLE IF EXISTS tmpSendReceiveCount;
  CREATE TEMPORARY TABLE tmpSendReceiveCount (TableName CHAR(30) PRIMARY KEY, RecordCount INT);
  OPEN c;
  rd: LOOP
    FETCH c INTO t;
    IF done THEN LEAVE rd; END IF;
    SET @sql = CONCAT('INSERT INTO tmpSendReceiveCount SELECT ''', t, ''', COUNT(*) FROM `', t, '` WHERE transmitd = 0');
    PREPARE st FROM @sql; EXECUTE st; DEALLOCATE PREPARE st;
  END LOOP;
  CLOSE c;
  SELECT l.TableType, l.TableName, l.TableDesc, l.SourceTable, IFNULL(n.RecordCount, 0) AS RecordCount, l.OutputFile
  FROM tblSendReceiveList l LEFT JOIN tmpSendReceiveCount n ON n.TableName = l.TableName
  WHERE l.TableType = chrSendReceiveType AND l.chrHostType IN ('', IFNULL(chrHostType, ''))
  ORDER BY l.intSortOrder, l.intID;
  DROP TEMPORARY TABLE tmpSendReceiveCount;
END //

-- Rebuild Driver File(s): the rows of one send table (one listed in tblSendReceiveList) of a past
-- billing date, by the table's date column, in the send file's columns (all but the row key).
CREATE OR REPLACE PROCEDURE GetRebuildData(IN chrSendReceiveType CHAR(10), IN chrTableName CHAR(30),
    IN chrHostType CHAR(10), IN dtBillingDate DATETIME)
BEGIN
  DECLARE t CHAR(30);
  DECLARE dcol CHAR(30);
  DECLARE cols TEXT;
  SELECT l.TableName INTO t FROM tblSendReceiveList l
  WHERE l.TableType = chrSendReceiveType AND l.TableName = TRIM(chrTableName) AND l.chrHostType IN ('', IFNULL(chrHostType, '')) LIMIT 1;
  SELECT COLUMN_NAME INTO dcol FROM information_schema.COLUMNS
  WHERE TABLE_SCHEMA = DATABASE() AND TABLE_NAME = t AND COLUMN_NAME IN ('bdate', 'sdate', 'tdate', 'dtBillingDate', 'load_date', 'MeterRecordDate')
  ORDER BY FIELD(COLUMN_NAME, 'bdate', 'sdate', 'tdate', 'dtBillingDate', 'load_date', 'MeterRecordDate') LIMIT 1;
  SELECT GROUP_CONCAT(CONCAT('`', COLUMN_NAME, '`') ORDER BY ORDINAL_POSITION) INTO cols FROM information_schema.COLUMNS
  WHERE TABLE_SCHEMA = DATABASE() AND TABLE_NAME = t AND COLUMN_NAME <> 'intKey';
  -- A table without a date (or not a send table) has no rows of a past date: no file.
  IF t IS NULL OR dcol IS NULL THEN
    SET @sql = 'SELECT NULL AS rec_type FROM DUAL WHERE ? IS NULL AND FALSE';
  ELSE
    SET @sql = CONCAT('SELECT ', cols, ' FROM `', t, '` WHERE DATE(`', dcol, '`) = DATE(?)');
  END IF;
  SET @d = dtBillingDate;
  PREPARE st FROM @sql; EXECUTE st USING @d; DEALLOCATE PREPARE st;
END //

DELIMITER ;
