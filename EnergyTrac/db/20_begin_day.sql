-- ET2000TS: the procedures of the begin-day menu (billing date and odometer, the vehicle
-- inspection and the LP checklists, the day's route selection).
USE ET2000TS;
DELIMITER //

-- The new billing date and odometer reading, each kept under its setting key.
CREATE OR REPLACE PROCEDURE UpdateBillDateOdometer(IN chrBillDate CHAR(25), IN chrBillDateValue CHAR(30),
    IN chrOdometer CHAR(25), IN chrOdometerValue CHAR(30))
BEGIN
  UPDATE tblMstConfig SET chrParamValue = TRIM(chrBillDateValue) WHERE chrID = TRIM(chrBillDate);
  UPDATE tblMstConfig SET chrParamValue = TRIM(chrOdometerValue) WHERE chrID = TRIM(chrOdometer);
END //

-- 'Begin' opens the day (begin_day T, end_day F); 'End' closes it (begin_day F, end_day T).
CREATE OR REPLACE PROCEDURE UpdateBeginEndDayFlags(IN chrType CHAR(10))
BEGIN
  UPDATE tblMstConfig SET chrParamValue = IF(TRIM(chrType) = 'Begin', 'T', 'F') WHERE chrID = 'begin_day';
  UPDATE tblMstConfig SET chrParamValue = IF(TRIM(chrType) = 'Begin', 'F', 'T') WHERE chrID = 'end_day';
END //

-- One meter record (the begin-day "BD" totalizers); the date comes as text, m/d/yyyy or yyyy-mm-dd.
CREATE OR REPLACE PROCEDURE InsertInvoiceMeterRecordBED(IN dtMeterRecordDate CHAR(20), IN decStartGallons DECIMAL(14,2),
    IN decEndGallons DECIMAL(14,2), IN decTotalizerReg DECIMAL(14,2), IN chrMeterSaleTicket VARCHAR(100),
    IN chrMeterTruckNo VARCHAR(50), IN chrMeterDriverNo CHAR(10), IN intMeterNo INT, IN chrMeterUsedInId VARCHAR(50),
    IN chrItemId VARCHAR(20), IN chrType CHAR(3), IN TicketNo CHAR(15), IN StartGallons1 DECIMAL(14,2),
    IN EndGallons1 DECIMAL(14,2), IN TotalizerRegister1 DECIMAL(14,2), IN ItemId1 CHAR(15), IN meterRecordTime CHAR(15),
    IN chrMeterSaleTicket1 CHAR(100))
BEGIN
  DECLARE d CHAR(20) DEFAULT SUBSTRING_INDEX(TRIM(dtMeterRecordDate), ' ', 1);
  INSERT INTO tblMeterRecord (MeterRecordDate, meterRecordTime, StartGallons, EndGallons, TotalizerRegister,
      MeterSaleTicket, MeterTruckNumber, MeterDriverNumber, MeterNumber, MeterUsedInID, ItemID, Type, TicketNo,
      StartGallons2, EndGallons2, TotalizerRegister2, ItemID2, MeterSaleTicket2, dtCurrentDate)
  VALUES (IF(d LIKE '%/%', STR_TO_DATE(d, '%m/%d/%Y'), DATE(d)), meterRecordTime, decStartGallons, decEndGallons,
      decTotalizerReg, chrMeterSaleTicket, chrMeterTruckNo, chrMeterDriverNo, intMeterNo, chrMeterUsedInId, chrItemId,
      chrType, TicketNo, StartGallons1, EndGallons1, TotalizerRegister1, ItemId1, chrMeterSaleTicket1, NOW());
END //

-- The vehicle inspection (DVIR) of the billing date: how many are recorded for the date.
CREATE OR REPLACE PROCEDURE CheckVehicleInspectionRecord(IN dtBillingDate DATETIME, OUT intRecordCount INT)
BEGIN
  SELECT COUNT(*) INTO intRecordCount FROM tblVehicleInspection v WHERE DATE(v.dtBillingDate) = DATE(dtBillingDate);
END //

-- The driver's inspection row for the date, with its time and the odometer.
CREATE OR REPLACE PROCEDURE InsertVehicleInspectionRecord(IN dtBillingDate DATETIME, IN tmInspectionTime CHAR(5),
    IN chrLocNo CHAR(3), IN numOdometer DECIMAL(10,0))
BEGIN
  INSERT INTO tblVehicleInspection (dtBillingDate, chrLocNo, tmInspectionTime, numOdometer)
  VALUES (DATE(dtBillingDate), chrLocNo, tmInspectionTime, numOdometer);
END //

-- One column of the driver's inspection: a check box takes bitValue, a text box its text (with the
-- quotes the caller doubled for a literal made single again).
CREATE OR REPLACE PROCEDURE UpdateVehicleInspectionData(IN dtBillingDate DATETIME, IN chrLocNo CHAR(3),
    IN bitValue CHAR(1), IN chrColumnName CHAR(50), IN chrTextValue CHAR(120))
BEGIN
  DECLARE col VARCHAR(64);
  DECLARE typ VARCHAR(64);
  SELECT COLUMN_NAME, DATA_TYPE INTO col, typ FROM information_schema.COLUMNS
  WHERE TABLE_SCHEMA = DATABASE() AND TABLE_NAME = 'tblVehicleInspection' AND COLUMN_NAME = TRIM(chrColumnName);
  SET @sql = CONCAT('UPDATE tblVehicleInspection SET `', col, '` = ? WHERE DATE(dtBillingDate) = DATE(?) AND chrLocNo = ?');
  SET @v = IF(typ = 'tinyint', bitValue = '1', REPLACE(chrTextValue, '''''', '''')), @d = dtBillingDate, @l = chrLocNo;
  PREPARE st FROM @sql;
  EXECUTE st USING @v, @d, @l;
  DEALLOCATE PREPARE st;
END //

-- The inspection as the screen and the report read it, with the company's name and address.
CREATE OR REPLACE PROCEDURE GetVehicleInspectionData(IN dtBillingDate DATETIME, IN chrLocNo CHAR(3),
    IN chrCoopName CHAR(30), IN chrCoopAdr1 CHAR(30), IN chrCoopAdr2 CHAR(30))
BEGIN
  SELECT v.chrLocNo AS loc_no, v.dtBillingDate AS insp_date, v.tmInspectionTime AS insp_time, v.numOdometer AS odometer,
         v.air_comp, v.battery, v.body, v.brakeacces, v.brake, v.clutch, v.driveline, v.engine, v.exhaust, v.fuel_leak,
         v.oil_leak, v.coolant, v.fire_ext, v.faxle, v.fuel_tanks, v.heater, v.horn, v.lights, v.gauges, v.mirrors,
         v.mud_flaps, v.oil_press, v.placards, v.radiator, v.rear_end, v.safety, v.springs, v.steering, v.tachograph,
         v.tanks, v.tires, v.transmisn, v.hoses, v.wheels, v.windows, v.wipers, v.other, v.no_defect, v.remarks,
         v.truckID, chrCoopName AS CoopName, chrCoopAdr1 AS CoopAddr1, chrCoopAdr2 AS CoopAddr2
  FROM tblVehicleInspection v
  WHERE DATE(v.dtBillingDate) = DATE(dtBillingDate) AND v.chrLocNo = chrLocNo;
END //

-- The truck inspected, kept as the truck's setting.
CREATE OR REPLACE PROCEDURE UpdateTruckID(IN chrTruckID CHAR(30))
BEGIN
  UPDATE tblMstConfig SET chrParamValue = TRIM(chrTruckID) WHERE chrID = 'truckID';
END //

-- The LP hose and piping check of the billing date (one a day).
CREATE OR REPLACE PROCEDURE CheckHosePipingInspectionRecord(IN dtBillingDate DATETIME, OUT intRecordCount INT)
BEGIN
  SELECT COUNT(*) INTO intRecordCount FROM tblHosePipingInspection WHERE DATE(currentdate) = DATE(dtBillingDate);
END //

-- The hose test date starts at the billing date (the screen shows it and steps it a day at a time).
CREATE OR REPLACE PROCEDURE InsertHosePipingInspectionRecord(IN dtBillingDate DATETIME)
BEGIN
  INSERT INTO tblHosePipingInspection (currentdate, hosedate) VALUES (DATE(dtBillingDate), DATE(dtBillingDate));
END //

CREATE OR REPLACE PROCEDURE GetHosePipingInspectionData(IN dtBillingDate DATETIME)
BEGIN
  SELECT * FROM tblHosePipingInspection WHERE DATE(currentdate) = DATE(dtBillingDate);
END //

-- One column of the check: a check box takes bitValue, a text or date box its text.
CREATE OR REPLACE PROCEDURE UpdateHosePipingInspectionData(IN dtBillingDate DATETIME, IN chrTextValue CHAR(50),
    IN chrColumnName CHAR(50), IN bitValue CHAR(1))
BEGIN
  DECLARE col VARCHAR(64);
  DECLARE typ VARCHAR(64);
  SELECT COLUMN_NAME, DATA_TYPE INTO col, typ FROM information_schema.COLUMNS
  WHERE TABLE_SCHEMA = DATABASE() AND TABLE_NAME = 'tblHosePipingInspection' AND COLUMN_NAME = TRIM(chrColumnName);
  SET @sql = CONCAT('UPDATE tblHosePipingInspection SET `', col, '` = ? WHERE DATE(currentdate) = DATE(?)');
  SET @v = CASE WHEN typ = 'tinyint' THEN bitValue = '1'
                WHEN typ = 'datetime' THEN IF(TRIM(chrTextValue) LIKE '%/%', STR_TO_DATE(SUBSTRING_INDEX(TRIM(chrTextValue), ' ', 1), '%m/%d/%Y'), NULLIF(TRIM(chrTextValue), ''))
                ELSE REPLACE(chrTextValue, '''''', '''') END, @d = dtBillingDate;
  PREPARE st FROM @sql;
  EXECUTE st USING @v, @d;
  DEALLOCATE PREPARE st;
END //

-- The LP per transfer, daily and monthly checklist of the billing date and driver.
CREATE OR REPLACE PROCEDURE CheckTranDayMonthInspectionRecord(IN dtbillingDate DATETIME, IN chrLocation CHAR(3), OUT intRecordCount INT)
BEGIN
  SELECT COUNT(*) INTO intRecordCount FROM tblTranDayMonthInspection
  WHERE DATE(currentdate) = DATE(dtbillingDate) AND location = chrLocation;
END //

CREATE OR REPLACE PROCEDURE InsertTranDayMonthInspectionRecord(IN dtbillingDate DATETIME, IN chrLocation CHAR(3))
BEGIN
  INSERT INTO tblTranDayMonthInspection (currentdate, location, currenttime)
  VALUES (DATE(dtbillingDate), chrLocation, DATE_FORMAT(NOW(), '%H:%i'));
END //

CREATE OR REPLACE PROCEDURE GetTranDayMonthInspectionData(IN dtbillingDate DATETIME, IN chrLocation CHAR(3))
BEGIN
  SELECT * FROM tblTranDayMonthInspection WHERE DATE(currentdate) = DATE(dtbillingDate) AND location = chrLocation;
END //

CREATE OR REPLACE PROCEDURE UpdateTranDayMonthInspectionData(IN dtbillingDate DATETIME, IN chrLocation CHAR(3),
    IN chrColumnName CHAR(50), IN bitvalue CHAR(1))
BEGIN
  DECLARE col VARCHAR(64);
  SELECT COLUMN_NAME INTO col FROM information_schema.COLUMNS
  WHERE TABLE_SCHEMA = DATABASE() AND TABLE_NAME = 'tblTranDayMonthInspection' AND COLUMN_NAME = TRIM(chrColumnName);
  SET @sql = CONCAT('UPDATE tblTranDayMonthInspection SET `', col, '` = ? WHERE DATE(currentdate) = DATE(?) AND location = ?');
  SET @v = bitvalue = '1', @d = dtbillingDate, @l = chrLocation;
  PREPARE st FROM @sql;
  EXECUTE st USING @v, @d, @l;
  DEALLOCATE PREPARE st;
END //

-- The locations that have routes (the route selection's location list).
CREATE OR REPLACE PROCEDURE GetRoutesLocations()
BEGIN
  SELECT DISTINCT CONCAT(TRIM(l.bp_no), ' - ', IFNULL(TRIM(l.bpname), '')) AS `Display-Location Name`, l.bp_no,
         l.bp_no AS chrLocationID, l.bpname
  FROM tblMstLocation l JOIN tblMstRoutes r ON r.bp_no = l.bp_no;
END //

-- The routes of a location ('*' all), one row a driver, route type and route; rmrte carries
-- "type~route" as the selection splits it. The driver's own routes come first.
CREATE OR REPLACE PROCEDURE GetRouteList(IN chrDriverID CHAR(3), IN chrLoc CHAR(3))
BEGIN
  SELECT MIN(r.intKey) AS intKey, CONCAT(IFNULL(TRIM(r.dmrtpr), ''), '~', TRIM(r.rmrte)) AS rmrte, r.dmdriv,
         MAX(l.bpname) AS bpname, r.dmrtpr,
         r.dmdriv AS `Display-dmdriv`, MAX(IFNULL(TRIM(l.bpname), '')) AS `Display-Names`,
         CONCAT(IFNULL(TRIM(r.dmrtpr), ''), ' ', TRIM(r.rmrte)) AS `Display-dmrtpr`
  FROM tblMstRoutes r LEFT JOIN tblMstLocation l ON l.bp_no = r.bp_no
  WHERE TRIM(chrLoc) = '*' OR r.bp_no = chrLoc
  GROUP BY r.dmdriv, r.dmrtpr, r.rmrte
  ORDER BY r.dmdriv <> chrDriverID, r.dmdriv, r.dmrtpr, r.rmrte;
END //

-- How many stops the day's driver routes hold.
CREATE OR REPLACE PROCEDURE GetRouteListCount(OUT intRowCount INT)
BEGIN
  SELECT COUNT(*) INTO intRowCount FROM tblDriverRoutes;
END //

CREATE OR REPLACE PROCEDURE DeleteDriverRoutes()
BEGIN
  DELETE FROM tblDriverRoutes;
END //

-- The day's driver routes: the stops of the routes selected (the caller's conditions on dmdriv,
-- dmrtpr and rmrte) within the degree-day range; will call 1 all tanks, 2 all but will call, 3 only.
CREATE OR REPLACE PROCEDURE InsertDriverRoutes(IN chrDmDriv VARCHAR(500), IN chrDmrTpr VARCHAR(500), IN chrRmRte VARCHAR(500),
    IN intMinDDay INT, IN intMaxDDay INT, IN intWillCall INT, IN chrHostType CHAR(30))
BEGIN
  SET @sql = CONCAT('INSERT INTO tblDriverRoutes (dmdriv, dmrtpr, rmrte, dmrtsq, dmpat, dmtank, dmtsze, dmcomm, dmndd) ',
                    'SELECT dmdriv, dmrtpr, rmrte, dmrtsq, dmpat, dmtank, dmtsze, dmcomm, dmndd FROM tblMstRoutes WHERE ',
                    chrDmDriv, chrDmrTpr, chrRmRte, ' AND IFNULL(dmndd, 0) BETWEEN ? AND ?',
                    ' AND (? = 1 OR (? = 2 AND IFNULL(ddwill, '''') <> ''Y'') OR (? = 3 AND ddwill = ''Y''))');
  SET @mn = intMinDDay, @mx = intMaxDDay, @w = intWillCall;
  PREPARE st FROM @sql;
  EXECUTE st USING @mn, @mx, @w, @w, @w;
  DEALLOCATE PREPARE st;
END //

-- The day's stops as lines under the route view's heading; sort 1 route sequence, 2 customer.
CREATE OR REPLACE PROCEDURE GetRouteView(IN intWillCall INT, IN chrHostType CHAR(30), IN chrSortOrder CHAR(1))
BEGIN
  SELECT CONCAT(RPAD(TRIM(d.rmrte), 6, ' '), RPAD(IFNULL(d.dmrtsq, ''), 10, ' '), RPAD(TRIM(d.dmpat), 11, ' '),
                RPAD(LEFT(CONCAT_WS(' ', TRIM(c.lname), TRIM(c.fname)), 25), 26, ' '), RPAD(IFNULL(d.dmtank, ''), 6, ' '),
                RPAD(IFNULL(d.dmtsze, ''), 6, ' '), RPAD(IFNULL(TRIM(d.dmcomm), ''), 7, ' '), RPAD(IFNULL(d.dmndd, ''), 8, ' '),
                RPAD(IFNULL(m.ddgal, ''), 4, ' '), IFNULL(m.dmdate, ''))
         AS `Route           Cust ID    Name                      Tank  Size  Comm   DDay    Gal Date       Credit`
  FROM tblDriverRoutes d
  LEFT JOIN tblMstRoutes m ON m.dmdriv = d.dmdriv AND m.rmrte = d.rmrte AND m.dmpat = d.dmpat AND m.dmtank <=> d.dmtank
  LEFT JOIN tblMstCustomer c ON c.cust_id = d.dmpat
  WHERE intWillCall = 1 OR (intWillCall = 2 AND IFNULL(m.ddwill, '') <> 'Y') OR (intWillCall = 3 AND m.ddwill = 'Y')
  ORDER BY IF(chrSortOrder = '2', d.dmpat, ''), d.rmrte, d.dmrtsq, d.dmpat, d.dmtank;
END //

-- The day's stops for the view's grid (table "Table", keyed by intKey) with each stop's delivery
-- address and instructions below it.
CREATE OR REPLACE PROCEDURE GetRouteViewMasterDetailGrid(IN intWillCall INT, IN chrHostType CHAR(30), IN chrSortOrder CHAR(1))
BEGIN
  SELECT m.intKey, d.rmrte AS Route, d.dmrtsq AS Seq, d.dmpat AS `Cust ID`, CONCAT_WS(' ', TRIM(c.lname), TRIM(c.fname)) AS Name,
         d.dmtank AS Tank, d.dmtsze AS Size, d.dmcomm AS Comm, d.dmndd AS DDay, m.ddgal AS Gal, m.dmdate AS `Date`
  FROM tblDriverRoutes d
  JOIN tblMstRoutes m ON m.dmdriv = d.dmdriv AND m.rmrte = d.rmrte AND m.dmpat = d.dmpat AND m.dmtank <=> d.dmtank
  LEFT JOIN tblMstCustomer c ON c.cust_id = d.dmpat
  WHERE intWillCall = 1 OR (intWillCall = 2 AND IFNULL(m.ddwill, '') <> 'Y') OR (intWillCall = 3 AND m.ddwill = 'Y')
  ORDER BY IF(chrSortOrder = '2', d.dmpat, ''), d.rmrte, d.dmrtsq, d.dmpat, d.dmtank;
  SELECT m.intKey, m.deladdr AS `Delivery Address`, m.specinstructions AS Instructions
  FROM tblDriverRoutes d
  JOIN tblMstRoutes m ON m.dmdriv = d.dmdriv AND m.rmrte = d.rmrte AND m.dmpat = d.dmpat AND m.dmtank <=> d.dmtank;
END //

-- The day's stops for the printed route list (table tblRoutePrint, one column a field), without
-- the delivery addresses and special instructions.
CREATE OR REPLACE PROCEDURE GetRouteViewNoDS(IN intWillCall INT, IN chrHostType CHAR(30), IN chrSortOrder CHAR(1))
BEGIN
  SELECT TRIM(d.rmrte) AS Route, TRIM(d.dmpat) AS `Cust ID`, CONCAT_WS(' ', TRIM(c.lname), TRIM(c.fname)) AS Name,
         d.dmtank AS Tank, d.dmtsze AS Size, TRIM(d.dmcomm) AS Comm, d.dmndd AS DDay, m.ddwill AS W, m.ddgal AS Gal,
         m.dmdate AS `Date`, m.ddkfac AS KFac, TRIM(m.dmcoun) AS Co, c.chrStatusCode AS Credit
  FROM tblDriverRoutes d
  LEFT JOIN tblMstRoutes m ON m.dmdriv = d.dmdriv AND m.rmrte = d.rmrte AND m.dmpat = d.dmpat AND m.dmtank <=> d.dmtank
  LEFT JOIN tblMstCustomer c ON c.cust_id = d.dmpat
  WHERE intWillCall = 1 OR (intWillCall = 2 AND IFNULL(m.ddwill, '') <> 'Y') OR (intWillCall = 3 AND m.ddwill = 'Y')
  ORDER BY IF(chrSortOrder = '2', d.dmpat, ''), d.rmrte, d.dmrtsq, d.dmpat, d.dmtank;
END //

-- The same with each stop's delivery address and special instructions.
CREATE OR REPLACE PROCEDURE GetRouteViewDS(IN intWillCall INT, IN chrHostType CHAR(30), IN chrSortOrder CHAR(1))
BEGIN
  SELECT TRIM(d.rmrte) AS Route, TRIM(d.dmpat) AS `Cust ID`, CONCAT_WS(' ', TRIM(c.lname), TRIM(c.fname)) AS Name,
         d.dmtank AS Tank, d.dmtsze AS Size, TRIM(d.dmcomm) AS Comm, d.dmndd AS DDay, m.ddwill AS W, m.ddgal AS Gal,
         m.dmdate AS `Date`, m.ddkfac AS KFac, TRIM(m.dmcoun) AS Co, c.chrStatusCode AS Credit,
         TRIM(m.deladdr) AS `Delivery Address`, TRIM(m.specinstructions) AS `Special Instructions`
  FROM tblDriverRoutes d
  LEFT JOIN tblMstRoutes m ON m.dmdriv = d.dmdriv AND m.rmrte = d.rmrte AND m.dmpat = d.dmpat AND m.dmtank <=> d.dmtank
  LEFT JOIN tblMstCustomer c ON c.cust_id = d.dmpat
  WHERE intWillCall = 1 OR (intWillCall = 2 AND IFNULL(m.ddwill, '') <> 'Y') OR (intWillCall = 3 AND m.ddwill = 'Y')
  ORDER BY IF(chrSortOrder = '2', d.dmpat, ''), d.rmrte, d.dmrtsq, d.dmpat, d.dmtank;
END //

-- The route list reports' rows: the address and the instructions cut into the report's lines.
CREATE OR REPLACE PROCEDURE GetRouteViewDSXr(IN intWillCall INT, IN chrHostType CHAR(30), IN chrSortOrder CHAR(1))
BEGIN
  SELECT TRIM(d.rmrte) AS Route, TRIM(d.dmpat) AS `Cust ID`, CONCAT_WS(' ', TRIM(c.lname), TRIM(c.fname)) AS Name,
         d.dmtank AS Tank, d.dmtsze AS Size, TRIM(d.dmcomm) AS Comm, d.dmndd AS DDay, m.ddwill AS W, m.ddgal AS Gal,
         m.dmdate AS `Date`, m.ddkfac AS KFac, TRIM(m.dmcoun) AS Co, c.chrStatusCode AS Credit, m.intKey AS intkey,
         NULLIF(TRIM(SUBSTRING(m.deladdr, 1, 30)), '') AS `Delivery Address`,
         NULLIF(TRIM(SUBSTRING(m.specinstructions, 1, 40)), '') AS `Special Instructions`,
         NULLIF(TRIM(SUBSTRING(m.deladdr, 31, 30)), '') AS `Delivery Address1`,
         NULLIF(TRIM(SUBSTRING(m.deladdr, 61, 30)), '') AS `Delivery Address2`,
         NULLIF(TRIM(SUBSTRING(m.specinstructions, 41, 40)), '') AS `Special Instructions1`,
         NULLIF(TRIM(SUBSTRING(m.specinstructions, 81, 40)), '') AS `Special Instructions2`
  FROM tblDriverRoutes d
  LEFT JOIN tblMstRoutes m ON m.dmdriv = d.dmdriv AND m.rmrte = d.rmrte AND m.dmpat = d.dmpat AND m.dmtank <=> d.dmtank
  LEFT JOIN tblMstCustomer c ON c.cust_id = d.dmpat
  WHERE intWillCall = 1 OR (intWillCall = 2 AND IFNULL(m.ddwill, '') <> 'Y') OR (intWillCall = 3 AND m.ddwill = 'Y')
  ORDER BY IF(chrSortOrder = '2', d.dmpat, ''), d.rmrte, d.dmrtsq, d.dmpat, d.dmtank;
END //

DELIMITER ;
