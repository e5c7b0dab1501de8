-- ET2000TS, the truck's database (MariaDB's SQL): the tables EnergyTrac's start and main menu
-- read. Safe to load again: what exists is kept. The legacy database ET2000 is the one the
-- migration tool reads from; a fresh machine has it empty.
CREATE DATABASE IF NOT EXISTS ET2000TS;
CREATE DATABASE IF NOT EXISTS ET2000;
USE ET2000TS;

-- Settings, one row per key (chrID); ticket and terms messages keep their text in vchrParamValue.
CREATE TABLE IF NOT EXISTS tblMstConfig (
  intID INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  chrID CHAR(100) NOT NULL UNIQUE,
  chrParamDesc CHAR(100) NULL,
  chrParamValue CHAR(200) NULL,
  chrParamType CHAR(25) NULL,
  intDisplaySize INT NULL,
  intSortOrder INT NULL,
  intPageNumber INT NULL,
  chrValidationCode CHAR(50) NULL,
  chrShowValidation CHAR(1) NULL,
  vchrParamValue VARCHAR(2000) NULL
);

-- Master tables received from the office.
CREATE TABLE IF NOT EXISTS tblMstCustomer (
  cust_id CHAR(10) NOT NULL PRIMARY KEY,
  lname CHAR(25) NULL,
  fname CHAR(25) NULL
);
CREATE TABLE IF NOT EXISTS tblMstSalesTax (
  chrSalesTaxID CHAR(10) NOT NULL PRIMARY KEY,
  chrDescription CHAR(30) NULL
);
CREATE TABLE IF NOT EXISTS tblMstTerms (
  chrTermsCode CHAR(2) NOT NULL PRIMARY KEY,
  chrDescription CHAR(30) NULL
);
CREATE TABLE IF NOT EXISTS tblMstItemMaster1 (
  chrItemID CHAR(15) NOT NULL PRIMARY KEY,
  chrDescription CHAR(30) NULL
);
CREATE TABLE IF NOT EXISTS tblMstLocation (
  chrLocationID CHAR(3) NOT NULL PRIMARY KEY,
  chrDescription CHAR(30) NULL
);
CREATE TABLE IF NOT EXISTS tblMstFuelTax (
  chrFuelTaxID CHAR(10) NOT NULL PRIMARY KEY,
  chrDescription CHAR(30) NULL
);

-- The driver's routes selected at begin of day: one row per customer tank on a route.
CREATE TABLE IF NOT EXISTS tblDriverRoutes (
  dmdriv CHAR(3) NOT NULL,
  dmrtpr CHAR(2) NULL,
  rmrte CHAR(5) NOT NULL,
  dmrtsq DECIMAL(5,0) NULL,
  dmpat CHAR(10) NOT NULL,
  dmtank DECIMAL(3,0) NULL,
  dmtsze DECIMAL(7,0) NULL,
  dmcomm CHAR(15) NULL,
  dmndd DECIMAL(8,0) NULL
);

-- Customers most recently served, newest last.
CREATE TABLE IF NOT EXISTS tblRecentCustomers (
  intID INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  cust_id CHAR(10) NOT NULL
);

-- Vehicle inspections, one per driver (location) and billing date.
CREATE TABLE IF NOT EXISTS tblVehicleInspection (
  dtBillingDate DATETIME NOT NULL,
  chrLocNo CHAR(3) NOT NULL,
  tmInspectionTime CHAR(5) NULL,
  numOdometer DECIMAL(10,0) NULL,
  PRIMARY KEY (dtBillingDate, chrLocNo)
);
