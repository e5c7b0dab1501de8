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

DELIMITER ;
