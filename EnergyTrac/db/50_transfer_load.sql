-- ET2000TS: the procedures of transfers and line flushes (TransferTicketWrite, InvoiceVoid's
-- transfer reprint and void), the meter dialog's item and product-code look-ups (InvoiceMeter),
-- and loading the tank wagon at a bulk plant with its bill of lading (TankwagonLoadViaBulkPlant,
-- report LoadTankWagonViaBulk).
USE ET2000TS;
DELIMITER //

-- Locations to pick a transfer's source and destination from.
CREATE OR REPLACE PROCEDURE GetMasterLocation()
BEGIN
  SELECT bp_no, bpname, CONCAT(RTRIM(bp_no), ' - ', IFNULL(RTRIM(bpname), '')) AS `Display-Location Name`
  FROM tblMstLocation ORDER BY bp_no;
END //

-- The driver's favourite items, first in the item lists (item, its text "item description").
CREATE OR REPLACE PROCEDURE GetFavoriteItemsList(IN chrDriverID CHAR(3))
BEGIN
  SELECT f.chrItemID, CONCAT(RTRIM(f.chrItemID), ' ', IFNULL(RTRIM(IFNULL(i.indesc, f.chrItemDesc)), '')) AS chrItemDesc,
         i.salact, f.intSortOrder
  FROM tblFavoriteItems f LEFT JOIN tblMstItemMaster1 i ON i.initm = f.chrItemID
  ORDER BY f.intSortOrder, f.chrItemID;
END //

-- Items sold only through a substitute are left out of the item lists.
CREATE OR REPLACE PROCEDURE GetSaleItemExclusion()
BEGIN
  SELECT DISTINCT chrSaleItem FROM tblSubstituteItems WHERE chrSaleItem <> '';
END //

-- One line of a transfer (to_sub_loc LFH: a line flush/pump around, tran_type LFH; else TRN).
CREATE OR REPLACE PROCEDURE InsertTransfers(IN chrTicketID CHAR(9), IN chrItemID CHAR(15), IN decQuantity DECIMAL(14,4),
    IN chrFromLoc CHAR(3), IN chrToLoc CHAR(3), IN chrToSubLoc CHAR(3), IN chrComment CHAR(35),
    IN dtBillingDate DATETIME, IN bitVoid BOOLEAN, IN bitTransmitd BOOLEAN)
BEGIN
  INSERT INTO tblDrvTransfers (ticket_no, tran_type, item_no, quantity, from_loc, to_loc, to_sub_loc, comment,
                               tdate, driver_no, void, transmitd)
  VALUES (chrTicketID, IF(chrToSubLoc = 'LFH', 'LFH', 'TRN'), chrItemID, decQuantity, chrFromLoc, chrToLoc,
          chrToSubLoc, chrComment, dtBillingDate,
          (SELECT LEFT(chrParamValue, 3) FROM tblMstConfig WHERE chrID = 'loc_no'), IFNULL(bitVoid, 0), IFNULL(bitTransmitd, 0));
END //

-- A transfer moves product on or off the truck: the quantity comes negative into the truck
-- (chrType SELF) and positive out of it; transferred counts what left, the end inventory follows.
CREATE OR REPLACE PROCEDURE UpdateTransferInventory(IN chrDriverID CHAR(10), IN chrItemID CHAR(10), IN decQuantity DECIMAL(14,4), IN chrType CHAR(5))
BEGIN
  INSERT INTO tblTankInventory (chrDriverID, item_no, transferred, end_inv)
  VALUES (chrDriverID, chrItemID, decQuantity, -decQuantity)
  ON DUPLICATE KEY UPDATE transferred = transferred + decQuantity, end_inv = end_inv - decQuantity;
END //

-- A transfer's printout: one row per line (a heading, then each item), the header fields on each.
CREATE OR REPLACE PROCEDURE GetIntDeptTransferPrintDetail(IN chrTicketID CHAR(9), IN chrDriverID CHAR(3), IN chrDriver CHAR(40),
    IN chrType CHAR(8), IN chrCoopName CHAR(35), IN chrCoopAddr1 CHAR(35), IN chrCoopAddr2 CHAR(35),
    IN chrBillingTime CHAR(5), IN dtBillingDate DATETIME, IN chrReportTitle CHAR(35))
BEGIN
  SELECT chrTicketID AS TicketID, DATE_FORMAT(dtBillingDate, '%m/%d/%Y') AS BillingDate, chrBillingTime AS BillingTime,
         chrCoopName AS CoopName, chrCoopAddr1 AS CoopAddr1, chrCoopAddr2 AS CoopAddr2, chrDriver AS Driver,
         chrReportTitle AS ReportTitle, DetailLine
  FROM (SELECT 0 AS intKey, CONCAT(RPAD('Item', 16), RPAD('Description', 31), LPAD('Quantity', 14), '  ',
                                   RPAD('From', 6), RPAD('To', 6), 'Comment') AS DetailLine
        UNION ALL
        SELECT t.intKey, CONCAT(RPAD(RTRIM(t.item_no), 16), RPAD(IFNULL(RTRIM(i.indesc), ''), 31),
                                LPAD(FORMAT(ABS(t.quantity), 2), 14), '  ', RPAD(IFNULL(t.from_loc, ''), 6),
                                RPAD(IFNULL(t.to_loc, ''), 6), IFNULL(RTRIM(t.comment), ''))
        FROM tblDrvTransfers t LEFT JOIN tblMstItemMaster1 i ON i.initm = t.item_no
        WHERE t.ticket_no = chrTicketID AND t.void = 0) AS detail
  WHERE EXISTS (SELECT 1 FROM tblDrvTransfers WHERE ticket_no = chrTicketID AND void = 0)
  ORDER BY intKey;
END //

-- Transfers and line flushes not yet voided nor sent, one row a ticket.
CREATE OR REPLACE PROCEDURE GetVoidTransfersList()
BEGIN
  SELECT ticket_no, MAX(tdate) AS tdate,
         CONCAT(RTRIM(ticket_no), ' ', IF(MAX(tran_type) = 'LFH', 'Line Flush', 'Transfer'), ' ',
                DATE_FORMAT(MAX(tdate), '%m/%d/%Y')) AS TicketDesc,
         ticket_no AS `Display-Ticket #`,
         CONCAT(IF(MAX(tran_type) = 'LFH', 'Line Flush', 'Transfer'), ' ', MAX(from_loc), ' - ', MAX(to_loc), ' ',
                DATE_FORMAT(MAX(tdate), '%m/%d/%Y')) AS `Display-TicketDesc`
  FROM tblDrvTransfers WHERE void = 0 AND transmitd = 0
  GROUP BY ticket_no ORDER BY ticket_no DESC;
END //

-- Voids a transfer of the billing date; what a transfer (TRN) moved on or off the driver's truck
-- is put back (each line's quantity as UpdateTransferInventory took it).
CREATE OR REPLACE PROCEDURE UpdateVoidedTransfers(IN chrTicketID CHAR(9), IN dtBillingDate DATETIME, IN chrDriverID CHAR(3))
BEGIN
  UPDATE tblTankInventory i
         JOIN (SELECT t.item_no, SUM(t.quantity) AS quantity FROM tblDrvTransfers t
               WHERE t.ticket_no = chrTicketID AND DATE(t.tdate) = DATE(dtBillingDate) AND t.void = 0
                 AND t.tran_type = 'TRN' AND (t.from_loc = chrDriverID OR t.to_loc = chrDriverID)
               GROUP BY t.item_no) v ON v.item_no = i.item_no
  SET i.transferred = i.transferred - v.quantity, i.end_inv = i.end_inv + v.quantity
  WHERE i.chrDriverID = chrDriverID;
  UPDATE tblDrvTransfers SET void = 1 WHERE ticket_no = chrTicketID AND DATE(tdate) = DATE(dtBillingDate);
END //

-- A transfer's type: LFH for a line flush, TRN for a transfer.
CREATE OR REPLACE PROCEDURE GetTranType(IN ticket_no VARCHAR(15), OUT chrTranType VARCHAR(20))
BEGIN
  SELECT MAX(t.tran_type) INTO chrTranType FROM tblDrvTransfers t WHERE t.ticket_no = ticket_no;
  SET chrTranType = IFNULL(chrTranType, '');
END //

-- A delivery's meter readings (meter 1 in the first block, meter 2 in the second).
CREATE OR REPLACE PROCEDURE InsertInvoiceMeterRecord(IN dtMeterRecordDate CHAR(20), IN decStartGallons DECIMAL(14,2),
    IN decEndGallons DECIMAL(14,2), IN decTotalizerReg DECIMAL(14,2), IN chrMeterSaleTicket VARCHAR(100),
    IN chrMeterTruckNo VARCHAR(50), IN chrMeterDriverNo CHAR(10), IN intMeterNo INT, IN chrMeterUsedInId VARCHAR(50),
    IN chrItemId VARCHAR(20), IN chrType CHAR(3), IN TicketNo CHAR(15), IN StartGallons1 DECIMAL(14,2),
    IN EndGallons1 DECIMAL(14,2), IN TotalizerRegister1 DECIMAL(14,2), IN ItemId1 CHAR(15), IN meterRecordTime CHAR(15),
    IN chrMeterSaleTicket1 CHAR(100))
BEGIN
  INSERT INTO tblMeterRecord (MeterRecordDate, meterRecordTime, StartGallons, EndGallons, TotalizerRegister,
      MeterSaleTicket, MeterTruckNumber, MeterDriverNumber, MeterNumber, MeterUsedInID, ItemID, Type, TicketNo,
      StartGallons2, EndGallons2, TotalizerRegister2, ItemID2, MeterSaleTicket2, dtCurrentDate)
  VALUES (COALESCE(STR_TO_DATE(SUBSTRING_INDEX(dtMeterRecordDate, ' ', 1), '%m/%d/%Y'), STR_TO_DATE(LEFT(dtMeterRecordDate, 10), '%Y-%m-%d'), CURDATE()),
      meterRecordTime, decStartGallons, decEndGallons, decTotalizerReg, chrMeterSaleTicket, chrMeterTruckNo,
      chrMeterDriverNo, intMeterNo, chrMeterUsedInId, chrItemId, chrType, TicketNo, StartGallons1, EndGallons1,
      TotalizerRegister1, ItemId1, chrMeterSaleTicket1, NOW());
END //

-- Drops a ticket's meter readings of one kind (INV, TRN, LFT).
CREATE OR REPLACE PROCEDURE DeleteMeterRecord(IN TicketNo CHAR(15), IN BillingDate CHAR(50), IN trantype CHAR(3))
BEGIN
  DELETE FROM tblMeterRecord WHERE tblMeterRecord.TicketNo = TicketNo AND Type = trantype;
END //

-- The product code an item has on a meter.
CREATE OR REPLACE PROCEDURE GetMeterProductCode(IN Item CHAR(20), IN meterno INT, OUT MeterProductcode CHAR(20))
BEGIN
  SELECT MAX(Meter_Product_Code) INTO MeterProductcode FROM tblMeterProductCode p
  WHERE p.Inv_Item = Item AND p.meterno = meterno;
  SET MeterProductcode = IFNULL(MeterProductcode, '');
END //

-- The products last delivered through meter 1 and 2.
CREATE OR REPLACE PROCEDURE UpdateMetersLastUsed(IN chrMeter1LastUsed CHAR(10), IN chrMeter2LastUsed CHAR(10))
BEGIN
  UPDATE tblMstConfig SET chrParamValue = chrMeter1LastUsed WHERE chrID = 'meter1lastused';
  UPDATE tblMstConfig SET chrParamValue = chrMeter2LastUsed WHERE chrID = 'meter2lastused';
END //

-- The tank wagon's inventory by item.
CREATE OR REPLACE PROCEDURE GetTankWagonInventory(IN chrDriverID CHAR(10))
BEGIN
  SELECT t.item_no AS `Item No`, i.indesc AS Description, t.end_inv AS `Current Inventory`
  FROM tblTankInventory t LEFT JOIN tblMstItemMaster1 i ON i.initm = t.item_no
  WHERE t.chrDriverID = chrDriverID ORDER BY t.item_no;
END //

-- Whether the tank wagon has a row for the item (the count is returned as a result).
CREATE OR REPLACE PROCEDURE CheckTankInventoryItem(IN chrDriverID CHAR(3), IN chrItemID CHAR(15), IN intRecordCount INT)
BEGIN
  SELECT COUNT(*) AS intRecordCount FROM tblTankInventory t WHERE t.chrDriverID = chrDriverID AND t.item_no = chrItemID;
END //

-- A new item on the tank wagon, with nothing in it.
CREATE OR REPLACE PROCEDURE InsertTankInventoryItem(IN chrDriverID CHAR(3), IN chrItemID CHAR(15))
BEGIN
  INSERT IGNORE INTO tblTankInventory (chrDriverID, item_no) VALUES (chrDriverID, chrItemID);
END //

-- A load at a bulk plant: inventory after (numClosInv), loaded and returned add to the day's (the
-- day's beginning inventory stays), the measured inventory is set (0, none, from the load screen);
-- the load is kept as a line of its bill of lading, with the inventory before (numOpenInv) and after.
CREATE OR REPLACE PROCEDURE UpdateTankInventory(IN chrDriverID CHAR(3), IN chrItemID CHAR(15), IN chrBpNo CHAR(3),
    IN chrLoadTime CHAR(8), IN dtLoadDate DATETIME, IN numOpenInv DECIMAL(14,2), IN numClosInv DECIMAL(14,2),
    IN numLoaded DECIMAL(14,2), IN numReturned DECIMAL(14,2), IN numActualInv DECIMAL(14,2), IN chrTicketNo CHAR(9))
BEGIN
  UPDATE tblTankInventory t
  SET end_inv = numClosInv, loaded = loaded + numLoaded, returned = returned + numReturned,
      actualinv = numActualInv, bp_no = chrBpNo, load_time = chrLoadTime, load_date = dtLoadDate, ticket_no = chrTicketNo
  WHERE t.chrDriverID = chrDriverID AND t.item_no = chrItemID;
  INSERT INTO tblBillOfLadingDetail (ticket_no, item_no, beg_inv, loaded, returned, end_inv)
  VALUES (chrTicketNo, chrItemID, numOpenInv, numLoaded, numReturned, numClosInv)
  ON DUPLICATE KEY UPDATE beg_inv = numOpenInv, loaded = numLoaded, returned = numReturned, end_inv = numClosInv;
END //

-- How many bills of lading the driver has on the billing date.
CREATE OR REPLACE PROCEDURE CheckCurrentBOL(IN chrDriverID CHAR(3), IN dtBillingDate DATETIME, OUT intBOLCount INT)
BEGIN
  SELECT COUNT(*) INTO intBOLCount FROM tblBillOfLading b
  WHERE b.chrDriverID = chrDriverID AND DATE(b.load_date) = DATE(dtBillingDate) AND b.void = 0;
END //

-- The bill of lading of a load: kept with its header, then returned for printing, one row per
-- hazardous-material group of the products loaded (epa_group text in msg1/msg2, total on the
-- truck) and one row per product (epa_group 9999: before, loaded, returned, after).
CREATE OR REPLACE PROCEDURE GetBillOfLading(IN chrDriverID CHAR(3), IN chrDriverName CHAR(30), IN chrTicketNo CHAR(9),
    IN chrShipOrigin CHAR(30), IN chrLoadTime CHAR(8), IN dtLoadDate DATETIME, IN chrCompName CHAR(30),
    IN chrAddr1 CHAR(30), IN chrAddr2 CHAR(30), IN chrEmergePhone CHAR(30), IN chrCtOrPersPhone CHAR(50),
    IN chrLocationID CHAR(3))
BEGIN
  INSERT INTO tblBillOfLading (ticket_no, chrDriverID, chrDriverName, shipping_origin, load_time, load_date,
                               chrCompName, addr1, addr2, emergency_phone, ct_pers_phone, bp_no)
  VALUES (chrTicketNo, chrDriverID, chrDriverName, chrShipOrigin, chrLoadTime, dtLoadDate, chrCompName, chrAddr1,
          chrAddr2, chrEmergePhone, chrCtOrPersPhone, chrLocationID)
  ON DUPLICATE KEY UPDATE ticket_no = ticket_no;
  SELECT r.epa_group, r.msg1, r.msg2, r.total_inv, chrCompName AS CoopName, chrAddr1 AS CoopAddr1, chrAddr2 AS CoopAddr2,
         DATE(dtLoadDate) AS insp_date, chrLoadTime AS insp_time, chrTicketNo AS ticket_no,
         chrShipOrigin AS shipping_origin, chrEmergePhone AS emergency_phone,
         CONCAT(RTRIM(chrDriverID), ' ', IFNULL(RTRIM(chrDriverName), '')) AS driver, chrCtOrPersPhone AS ct_pers_phone,
         r.indesc, r.beg_inv, r.loaded, r.sub_total, r.returned, r.end_inv, r.grp AS `group`,
         l.addr1, l.addr2, l.city, l.state, l.zip AS zIp
  FROM (SELECT CAST(1 AS DECIMAL(18,0)) AS epa_group, LEFT(RTRIM(i.epa_group), 30) AS msg1,
               SUBSTRING(RTRIM(i.epa_group), 31) AS msg2, SUM(t.end_inv) AS total_inv, CAST(NULL AS CHAR(30)) AS indesc,
               CAST(NULL AS DECIMAL(14,2)) AS beg_inv, CAST(NULL AS DECIMAL(14,2)) AS loaded,
               CAST(NULL AS DECIMAL(14,2)) AS sub_total, CAST(NULL AS DECIMAL(14,2)) AS returned,
               CAST(NULL AS DECIMAL(14,2)) AS end_inv, 1 AS grp
        FROM tblBillOfLadingDetail d JOIN tblMstItemMaster1 i ON i.initm = d.item_no
             JOIN tblTankInventory t ON t.chrDriverID = chrDriverID AND t.item_no = d.item_no
        WHERE d.ticket_no = chrTicketNo AND IFNULL(RTRIM(i.epa_group), '') <> ''
        GROUP BY RTRIM(i.epa_group)
        UNION ALL
        SELECT 9999, NULL, NULL, NULL, IFNULL(RTRIM(i.indesc), RTRIM(d.item_no)), d.beg_inv, d.loaded,
               d.beg_inv + d.loaded, d.returned, d.end_inv, 2
        FROM tblBillOfLadingDetail d LEFT JOIN tblMstItemMaster1 i ON i.initm = d.item_no
        WHERE d.ticket_no = chrTicketNo) AS r
       LEFT JOIN tblMstLocation l ON l.bp_no = chrLocationID
  ORDER BY r.grp, r.msg1, r.indesc;
END //

DELIMITER ;
