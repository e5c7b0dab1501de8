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

DELIMITER ;
