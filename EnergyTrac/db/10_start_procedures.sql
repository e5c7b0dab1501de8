-- ET2000TS: the procedures EnergyTrac's start and main menu gate call.
USE ET2000TS;
DELIMITER //

-- Every setting row (clsConfiguration.LaptopConfiguration).
CREATE OR REPLACE PROCEDURE GetLaptopConfiguration()
BEGIN
  SELECT intID, chrID, chrParamDesc, chrParamValue, chrParamType, intDisplaySize, intSortOrder,
         intPageNumber, chrValidationCode, chrShowValidation
  FROM tblMstConfig ORDER BY intID;
END //

-- How many rows each master table received from the office holds.
CREATE OR REPLACE PROCEDURE CheckPrimaryTables(OUT intCustomerCount INT, OUT intSalesTaxCount INT,
    OUT intTermsCount INT, OUT intItemsCount INT, OUT intLocationsCount INT, OUT intFuelTaxesCount INT)
BEGIN
  SELECT COUNT(*) INTO intCustomerCount FROM tblMstCustomer;
  SELECT COUNT(*) INTO intSalesTaxCount FROM tblMstSalesTax;
  SELECT COUNT(*) INTO intTermsCount FROM tblMstTerms;
  SELECT COUNT(*) INTO intItemsCount FROM tblMstItemMaster1;
  SELECT COUNT(*) INTO intLocationsCount FROM tblMstLocation;
  SELECT COUNT(*) INTO intFuelTaxesCount FROM tblMstFuelTax;
END //

-- Keeps the recent-customer list to the given number of newest entries (a negative number
-- fails as TOP does).
CREATE OR REPLACE PROCEDURE UpdateRecentCustomers(IN intRecentCustomerRange INT)
BEGIN
  IF intRecentCustomerRange < 0 THEN
    SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'A TOP N or FETCH rows count value may not be negative.';
  END IF;
  DELETE FROM tblRecentCustomers
  WHERE intID NOT IN (SELECT intID FROM (SELECT intID FROM tblRecentCustomers
                                         ORDER BY intID DESC LIMIT intRecentCustomerRange) AS kept);
END //

-- The routes selected for the day, in route and stop order, with the customer's name.
CREATE OR REPLACE PROCEDURE GetDriverRouteList()
BEGIN
  SELECT CONCAT_WS(' ', r.rmrte, r.dmrtsq, r.dmpat, c.lname, c.fname) AS route,
         CONCAT_WS(' ', r.rmrte, r.dmrtsq) AS `Display-Route`,
         CONCAT_WS(' ', r.dmpat, TRIM(c.fname), TRIM(c.lname)) AS `Display-Customer`,
         r.dmdriv, r.dmrtpr, r.rmrte, r.dmrtsq, r.dmpat, r.dmtank, r.dmtsze, r.dmcomm, r.dmndd,
         c.lname, c.fname
  FROM tblDriverRoutes r LEFT JOIN tblMstCustomer c ON c.cust_id = r.dmpat
  ORDER BY r.rmrte, r.dmrtsq, r.dmpat, r.dmtank;
END //

-- Whether the driver's vehicle inspection is recorded for the billing date.
CREATE OR REPLACE PROCEDURE CheckInspection(IN chrDriverID CHAR(3), IN dtBillingDate DATETIME,
    OUT bitInspectionDone BOOLEAN)
BEGIN
  SET bitInspectionDone = EXISTS (SELECT 1 FROM tblVehicleInspection
                                  WHERE chrLocNo = chrDriverID AND DATE(tblVehicleInspection.dtBillingDate) = DATE(dtBillingDate));
END //

DELIMITER ;
