-- ET2000TS: the procedures of File Transfer (TransmitToOffice through RenroRia's clsFileTransfer):
-- the send list and the driver's rows sent to the office, and the load of the office's files
-- received. A received file's rows first go into the work table named as its file
-- (tblSendReceiveList.SourceTable, made below with the master table's columns), then into the
-- master table.
USE ET2000TS;

CREATE TABLE IF NOT EXISTS etcust LIKE tblMstCustomer;
CREATE TABLE IF NOT EXISTS ettank LIKE tblMstCustomerTank;
CREATE TABLE IF NOT EXISTS etar LIKE tblMstCustomerAR;
CREATE TABLE IF NOT EXISTS etnotes LIKE tblMstCustomerNotes;
CREATE TABLE IF NOT EXISTS etitm1 LIKE tblMstItemMaster1;
CREATE TABLE IF NOT EXISTS etprice LIKE tblMstItemPrice;
CREATE TABLE IF NOT EXISTS etstax LIKE tblMstSalesTax;
CREATE TABLE IF NOT EXISTS etftax LIKE tblMstFuelTax;
CREATE TABLE IF NOT EXISTS etftxitm LIKE tblMstFuelTaxItems;
CREATE TABLE IF NOT EXISTS etftxex LIKE tblMstFuelTaxExempt;
CREATE TABLE IF NOT EXISTS etterms LIKE tblMstTerms;
CREATE TABLE IF NOT EXISTS etloc LIKE tblMstLocation;
CREATE TABLE IF NOT EXISTS etdisc LIKE tblMstDiscounts;
CREATE TABLE IF NOT EXISTS etbook LIKE tblMstBookings;
CREATE TABLE IF NOT EXISTS etsplit LIKE tblMstSplits;
CREATE TABLE IF NOT EXISTS etspcprc LIKE tblMstSpecialPricing;
CREATE TABLE IF NOT EXISTS etstat LIKE tblMstStatusCodes;
CREATE TABLE IF NOT EXISTS etroute LIKE tblMstRoutes;

DELIMITER //

-- How many rows a listed driver table holds to send (those GetSendReceiveResultData gives).
CREATE OR REPLACE PROCEDURE GetSendReceiveCount(IN chrTableName CHAR(30), OUT intRecordCount INT)
BEGIN
  SET @sql = CONCAT('SELECT COUNT(*) INTO @intRecordCount FROM ', TRIM(chrTableName), IF(EXISTS(SELECT 1 FROM information_schema.COLUMNS
    WHERE TABLE_SCHEMA = DATABASE() AND TABLE_NAME = TRIM(chrTableName) AND COLUMN_NAME = 'transmitd'), ' WHERE transmitd = 0', ''));
  PREPARE stmt FROM @sql; EXECUTE stmt; DEALLOCATE PREPARE stmt;
  SET intRecordCount = @intRecordCount;
END //

-- A listed driver table's rows not yet sent (transmitd 0; a table without transmitd: all its rows),
-- every column but the row key (intKey), in the table's order; the rows given are marked sent.
CREATE OR REPLACE PROCEDURE GetSendReceiveResultData(IN chrSendReceiveType CHAR(10), IN chrTableName CHAR(30),
    IN chrHostType CHAR(10))
BEGIN
  SELECT GROUP_CONCAT(COLUMN_NAME ORDER BY ORDINAL_POSITION) INTO @cols FROM information_schema.COLUMNS
  WHERE TABLE_SCHEMA = DATABASE() AND TABLE_NAME = TRIM(chrTableName) AND COLUMN_NAME <> 'intKey';
  SET @sql = CONCAT('SELECT ', @cols, ' FROM ', TRIM(chrTableName), IF(FIND_IN_SET('transmitd', @cols), ' WHERE transmitd = 0 FOR UPDATE', ''));
  PREPARE stmt FROM @sql; START TRANSACTION; EXECUTE stmt; DEALLOCATE PREPARE stmt;
  IF FIND_IN_SET('transmitd', @cols) THEN
    SET @sql = CONCAT('UPDATE ', TRIM(chrTableName), ' SET transmitd = 1 WHERE transmitd = 0');
    PREPARE stmt FROM @sql; EXECUTE stmt; DEALLOCATE PREPARE stmt;
  END IF;
  COMMIT;
END //

-- Every setting (key and value).
CREATE OR REPLACE PROCEDURE GetConfigSettings()
BEGIN
  SELECT chrID, chrParamValue FROM tblMstConfig ORDER BY intID;
END //

-- The columns a received work table and its master table share (the first intNoOFColumns of the
-- master's, when given), as a list.
CREATE OR REPLACE PROCEDURE GetReceiveColumns(IN chrSrcTableName CHAR(30), IN chrDestTableName CHAR(30),
    IN intNoOFColumns INT, OUT vchrColumns VARCHAR(4000))
BEGIN
  SELECT GROUP_CONCAT(d.COLUMN_NAME ORDER BY d.ORDINAL_POSITION) INTO vchrColumns
  FROM information_schema.COLUMNS d JOIN information_schema.COLUMNS s
    ON s.TABLE_SCHEMA = d.TABLE_SCHEMA AND s.TABLE_NAME = TRIM(chrSrcTableName) AND s.COLUMN_NAME = d.COLUMN_NAME
  WHERE d.TABLE_SCHEMA = DATABASE() AND d.TABLE_NAME = TRIM(chrDestTableName)
    AND (intNoOFColumns IS NULL OR d.ORDINAL_POSITION <= intNoOFColumns);
END //

-- A received file: its rows are added to the master table, each replacing the row with its key,
-- and the work table is emptied.
CREATE OR REPLACE PROCEDURE UpdateMasterTables(IN chrSrcTableName CHAR(30), IN chrDestTableName CHAR(30))
BEGIN
  CALL GetReceiveColumns(chrSrcTableName, chrDestTableName, NULL, @cols);
  SET @sql = CONCAT('REPLACE INTO ', TRIM(chrDestTableName), ' (', @cols, ') SELECT ', @cols, ' FROM ', TRIM(chrSrcTableName));
  PREPARE stmt FROM @sql; EXECUTE stmt; DEALLOCATE PREPARE stmt;
  SET @sql = CONCAT('DELETE FROM ', TRIM(chrSrcTableName));
  PREPARE stmt FROM @sql; EXECUTE stmt; DEALLOCATE PREPARE stmt;
END //

-- A tab file: its rows are added to the master table or replace the rows with their keys; the
-- optional columns the file did not carry (status code, booking taxable, last payment, location
-- address, sales tax code) keep the values the rows had.
CREATE OR REPLACE PROCEDURE UpdateMasterTablesTab(IN chrSrcTableName CHAR(30), IN chrDestTableName CHAR(30),
    IN bitStatusCodeFound BOOLEAN, IN bitBookingTaxableFound BOOLEAN, IN bitLastPaymentFound BOOLEAN,
    IN bitLocationAddressFound BOOLEAN, IN bitSalesTaxCodeFound BOOLEAN)
BEGIN
  CALL GetReceiveColumns(chrSrcTableName, chrDestTableName, NULL, @cols);
  SELECT GROUP_CONCAT(c ORDER BY n), GROUP_CONCAT(CONCAT(c, ' = VALUES(', c, ')') ORDER BY n)
  INTO @keep, @upd
  FROM (SELECT n.n, SUBSTRING_INDEX(SUBSTRING_INDEX(@cols, ',', n.n), ',', -1) AS c
        FROM (SELECT seq AS n FROM seq_1_to_200) n
        WHERE n.n <= 1 + LENGTH(@cols) - LENGTH(REPLACE(@cols, ',', ''))) cols
  WHERE NOT (c = 'chrStatusCode' AND NOT bitStatusCodeFound)
    AND NOT (c = 'chrBookingTaxable' AND NOT bitBookingTaxableFound)
    AND NOT (c IN ('chrLastPaymentAmt', 'chrLastPaymentDate') AND NOT bitLastPaymentFound)
    AND NOT (c IN ('addr1', 'addr2', 'city', 'state', 'zip') AND NOT bitLocationAddressFound)
    AND NOT (c = 'chrSalesTaxID' AND NOT bitSalesTaxCodeFound);
  SET @sql = CONCAT('INSERT INTO ', TRIM(chrDestTableName), ' (', @keep, ') SELECT ', @keep, ' FROM ',
                    TRIM(chrSrcTableName), ' ON DUPLICATE KEY UPDATE ', @upd);
  PREPARE stmt FROM @sql; EXECUTE stmt; DEALLOCATE PREPARE stmt;
  SET @sql = CONCAT('DELETE FROM ', TRIM(chrSrcTableName));
  PREPARE stmt FROM @sql; EXECUTE stmt; DEALLOCATE PREPARE stmt;
END //

-- A .dat file, whose lines carry the first intNoOFColumns columns of the master table (or view)
-- chrDestViewName: the master table's rows are deleted and the work table's take their place.
CREATE OR REPLACE PROCEDURE UpdateMasterTablesDatFile(IN chrSrcTableName CHAR(30), IN chrDestTableName CHAR(30),
    IN chrDestViewName CHAR(30), IN intNoOFColumns INT)
BEGIN
  CALL GetReceiveColumns(chrSrcTableName, chrDestViewName, intNoOFColumns, @cols);
  SET @sql = CONCAT('DELETE FROM ', TRIM(chrDestTableName));
  PREPARE stmt FROM @sql; EXECUTE stmt; DEALLOCATE PREPARE stmt;
  SET @sql = CONCAT('INSERT INTO ', TRIM(chrDestTableName), ' (', @cols, ') SELECT ', @cols, ' FROM ', TRIM(chrSrcTableName));
  PREPARE stmt FROM @sql; EXECUTE stmt; DEALLOCATE PREPARE stmt;
  SET @sql = CONCAT('DELETE FROM ', TRIM(chrSrcTableName));
  PREPARE stmt FROM @sql; EXECUTE stmt; DEALLOCATE PREPARE stmt;
END //

-- Which received customers the driver sees (chrInclude): with states given ('IA' or 'IAORNE'),
-- 'ONLY' or 'IN' keeps just those states' customers and 'NO' or 'EX' leaves them out; with a
-- customer number limit, 'G' keeps the numbers above it and 'L' those below.
CREATE OR REPLACE PROCEDURE UpdateCustomerIncludeExclude(IN chrStateInEx CHAR(200), IN chrStateInExOnly CHAR(4),
    IN chrCustNumLimit CHAR(15), IN chrGreaterLessLimit CHAR(1))
BEGIN
  UPDATE tblMstCustomer SET chrInclude = 'Y';
  IF TRIM(IFNULL(chrStateInEx, '')) <> '' THEN
    UPDATE tblMstCustomer SET chrInclude = 'N'
    WHERE (UPPER(TRIM(chrStateInExOnly)) IN ('ONLY', 'IN') AND NOT FIND_IN_SET(TRIM(state), REPLACE(TRIM(chrStateInEx), 'OR', ',')))
       OR (UPPER(TRIM(chrStateInExOnly)) IN ('NO', 'EX') AND FIND_IN_SET(TRIM(state), REPLACE(TRIM(chrStateInEx), 'OR', ',')));
  END IF;
  IF TRIM(IFNULL(chrCustNumLimit, '')) <> '' THEN
    UPDATE tblMstCustomer SET chrInclude = 'N'
    WHERE (UPPER(chrGreaterLessLimit) = 'G' AND TRIM(cust_id) <= TRIM(chrCustNumLimit))
       OR (UPPER(chrGreaterLessLimit) = 'L' AND TRIM(cust_id) >= TRIM(chrCustNumLimit));
  END IF;
END //

DELIMITER ;
