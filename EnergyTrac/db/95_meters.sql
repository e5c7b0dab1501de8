-- ET2000TS: the truck meters' procedures (InvoiceMeter, cls8000, BillingDateOdometer and the meter
-- reconciliation report) that no earlier file has.
USE ET2000TS;
DELIMITER //

-- The items a meter may deliver (the fuels from the lowest to the highest fuel item), laid out as
-- InvoiceMeter reads tblGetItems: the item, the text the lookup shows and the meter screen takes
-- as the product's name (DisplayMember), the item again and its description; the driver's
-- favourites are copied in by these positions.
CREATE OR REPLACE PROCEDURE GetMeterItems(IN chrDriverID CHAR(3), IN chrLowestFuelID CHAR(35), IN chrHighestFuelID CHAR(35), IN chrSelectType CHAR(10))
BEGIN
  SELECT initm, IFNULL(RTRIM(indesc), '') AS `Display-Inventory Description`,
         initm AS chrItemID, indesc
  FROM tblMstItemMaster1
  WHERE (IFNULL(chrLowestFuelID, '') IN ('', 'None') OR initm >= chrLowestFuelID)
    AND (IFNULL(chrHighestFuelID, '') IN ('', 'None') OR initm <= chrHighestFuelID)
  ORDER BY initm;
END //

-- One meter record, by its ID and type (clsInvoice.GetMeterRecord; the GetMeterRecord DataTable's
-- columns).
CREATE OR REPLACE PROCEDURE GetMeterRecord(IN intMeterRecordID INT, IN chrType CHAR(3))
BEGIN
  SELECT r.intMeterRecordID AS MeterRecordID, r.MeterRecordDate, r.TicketNo AS `Ticket#`, r.StartGallons,
    r.EndGallons, r.TotalizerRegister, r.MeterSaleTicket, r.MeterTruckNumber, r.MeterDriverNumber,
    r.MeterNumber, r.MeterUsedInID, r.ItemID, r.Type
  FROM tblMeterRecord r WHERE r.intMeterRecordID = intMeterRecordID AND r.Type = chrType;
END //

-- The meter reconciliation of a billing date (given as text, as clsEndOfDay sends it), for meter 1:
-- the day's begin-day totalizer reading (BD) first, then each delivery through the meter in the
-- order recorded, with the gallons the totalizer moved since the record before less the gallons
-- delivered (Difference, 0 when the meter accounts for every gallon).
CREATE OR REPLACE PROCEDURE GetPrintDetailMeterReconcilation1(IN BillingDate NVARCHAR(40))
BEGIN
  DECLARE d DATE DEFAULT IF(BillingDate LIKE '%/%/%', STR_TO_DATE(BillingDate, '%m/%d/%Y'), DATE(BillingDate));
  SELECT DATE_FORMAT(MeterRecordDate, '%m/%d/%Y') AS MeterRecordDate, `Ticket#`, StartGallons, EndGallons,
    TotalizerRegister, 1 AS MeterNumber, MeterUsedInID, ItemID, Type, meterRecordTime,
    CASE Type WHEN 'BD' THEN 'Begin Day' WHEN 'INV' THEN 'Invoice' WHEN 'DEL' THEN 'Delivery Document'
      WHEN 'TRN' THEN 'Transfer' WHEN 'LFT' THEN 'Line Flush' ELSE Type END AS `Tran Type`,
    TranTypeKey, Notes,
    IF(Type = 'BD', 0, TotalizerRegister - LAG(TotalizerRegister) OVER (ORDER BY TranTypeKey, intMeterRecordID) - EndGallons) AS Difference,
    DATE_FORMAT(IFNULL(dtCurrentDate, NOW()), '%m/%d/%Y %H:%i') AS dtCurrentDate
  FROM (SELECT intMeterRecordID, MeterRecordDate, TicketNo AS `Ticket#`, StartGallons, IFNULL(EndGallons, 0) AS EndGallons,
          TotalizerRegister, MeterUsedInID, ItemID, Type, meterRecordTime, IF(Type = 'BD', 1, 2) AS TranTypeKey, Notes, dtCurrentDate
        FROM tblMeterRecord WHERE DATE(MeterRecordDate) = d AND (Type = 'BD' OR IFNULL(ItemID, '') <> '')) r
  ORDER BY TranTypeKey, intMeterRecordID;
END //

-- The same for meter 2 (its item, gallons and totalizer are the record's second ones).
CREATE OR REPLACE PROCEDURE GetPrintDetailMeterReconcilation2(IN BillingDate NVARCHAR(40))
BEGIN
  DECLARE d DATE DEFAULT IF(BillingDate LIKE '%/%/%', STR_TO_DATE(BillingDate, '%m/%d/%Y'), DATE(BillingDate));
  SELECT DATE_FORMAT(MeterRecordDate, '%m/%d/%Y') AS MeterRecordDate, `Ticket#`, StartGallons, EndGallons,
    TotalizerRegister, 2 AS MeterNumber, MeterUsedInID, ItemID, Type, meterRecordTime,
    CASE Type WHEN 'BD' THEN 'Begin Day' WHEN 'INV' THEN 'Invoice' WHEN 'DEL' THEN 'Delivery Document'
      WHEN 'TRN' THEN 'Transfer' WHEN 'LFT' THEN 'Line Flush' ELSE Type END AS `Tran Type`,
    TranTypeKey, Notes,
    IF(Type = 'BD', 0, TotalizerRegister - LAG(TotalizerRegister) OVER (ORDER BY TranTypeKey, intMeterRecordID) - EndGallons) AS Difference,
    DATE_FORMAT(IFNULL(dtCurrentDate, NOW()), '%m/%d/%Y %H:%i') AS dtCurrentDate
  FROM (SELECT intMeterRecordID, MeterRecordDate, TicketNo AS `Ticket#`, StartGallons2 AS StartGallons, IFNULL(EndGallons2, 0) AS EndGallons,
          TotalizerRegister2 AS TotalizerRegister, MeterUsedInID, ItemID2 AS ItemID, Type, meterRecordTime,
          IF(Type = 'BD', 1, 2) AS TranTypeKey, Notes, dtCurrentDate
        FROM tblMeterRecord WHERE DATE(MeterRecordDate) = d AND (Type = 'BD' OR IFNULL(ItemID2, '') <> '')) r
  ORDER BY TranTypeKey, intMeterRecordID;
END //

DELIMITER ;
