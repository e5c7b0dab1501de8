-- ET2000TS, the truck's database (MariaDB's SQL): the tables EnergyTrac's start, main menu and
-- jobs read. Safe to load again: what exists is kept, and a table made by an earlier version of
-- this file gets its new columns (ALTER TABLE ... IF NOT EXISTS). The legacy database ET2000 is
-- the one the migration tool reads from; a fresh machine has it empty.
--
-- Which tables serve which menu (tblMstConfig, the settings, serves them all):
--   Begin Day            tblVehicleInspection, tblHosePipingInspection, tblTranDayMonthInspection,
--                        tblMstRoutes -> tblDriverRoutes (route selection, route views),
--                        tblTankInventory, tblBillOfLading(+Detail) (load tank wagon), tblMstLocation
--   Invoicing            tblMstCustomer(+Tank, AR, Notes), tblMstItemMaster1, tblMstItemPrice,
--                        tblMstSalesTax, tblMstFuelTax(+Items, Exempt), tblMstTerms, tblMstDiscounts,
--                        tblMstBookings, tblMstSplits, tblMstSpecialPricing, tblMstStatusCodes ->
--                        tblDrvBillingHeader, tblDrvBillingDetail, tblDrvSalesTax, tblDrvSalesDiscount,
--                        tblDrvTicketComments, tblDrvDelDoc(Header, Detail, Taxes, Splits),
--                        tblDrvItemCrossReference, tblItemInventory, tblTicketNumbers, tblRecentCustomers
--   Payment              tblDrvReceipts (+ tblDrvTicketComments, tblMstCustomerAR)
--   Transfers/Load Fuel  tblDrvTransfers (transfers and line flushes), tblTankInventory, tblBillOfLading
--   End of Day           tblTankInventory, tblMTDGallons, the tblDrv* tables (sales journal), tblMeterRecord
--   Setup                tblMstConfig, tblMstItemPrice (product prices), tblFavoriteItems,
--                        tblSubstituteItems, tblMeterProductCode
--   File Transfer        tblSendReceiveList (which table goes to/comes from which office file; rows
--                        in 03_send_receive.sql), the tblMst* tables received, the tblDrv* tables sent
--   Display Files        the tblMst* tables; tblViewTempTs1, tblMstCustomerRouteTemp (work tables)
--   Meters               tblMeterRecord, tblMeterProductCode
-- Column names: the office's host columns where the code shows them (cust_id, initm, indesc, bp_no,
-- dm*, ds*, sp*, tr*), the legacy send columns in the tblDrv* tables (ticket_no, patr_no, sdate ...),
-- tbl/chr/int/dt/dec names elsewhere. Customer = patr_no = cust_id; driver = loc_no = chrDriverID.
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

-- ---------------------------------------------------------------------------------------------
-- The tables above as the jobs need them: the office's host columns added to the start tables.
-- Items and locations carry the host names the code and the office files use (initm, indesc;
-- bp_no, bpname).
ALTER TABLE tblMstItemMaster1 CHANGE COLUMN IF EXISTS chrItemID initm CHAR(15) NOT NULL;
ALTER TABLE tblMstItemMaster1 CHANGE COLUMN IF EXISTS chrDescription indesc CHAR(30) NULL;
ALTER TABLE tblMstLocation CHANGE COLUMN IF EXISTS chrLocationID bp_no CHAR(3) NOT NULL;
ALTER TABLE tblMstLocation CHANGE COLUMN IF EXISTS chrDescription bpname CHAR(30) NULL;

-- Customers: name and address, billing department, member, terms, cash only, taxable, lien,
-- credit limit (cr), price level, status code, sales tax code, prepaid sales tax, include flag.
ALTER TABLE tblMstCustomer
  ADD COLUMN IF NOT EXISTS addr1 CHAR(30) NULL,
  ADD COLUMN IF NOT EXISTS addr2 CHAR(30) NULL,
  ADD COLUMN IF NOT EXISTS city CHAR(20) NULL,
  ADD COLUMN IF NOT EXISTS state CHAR(2) NULL,
  ADD COLUMN IF NOT EXISTS zip CHAR(10) NULL,
  ADD COLUMN IF NOT EXISTS county CHAR(20) NULL,
  ADD COLUMN IF NOT EXISTS phone CHAR(15) NULL,
  ADD COLUMN IF NOT EXISTS bldept CHAR(3) NULL,
  ADD COLUMN IF NOT EXISTS member CHAR(1) NULL,
  ADD COLUMN IF NOT EXISTS terms CHAR(2) NULL,
  ADD COLUMN IF NOT EXISTS cshonl CHAR(1) NULL,
  ADD COLUMN IF NOT EXISTS tax CHAR(1) NULL,
  ADD COLUMN IF NOT EXISTS lien CHAR(1) NULL,
  ADD COLUMN IF NOT EXISTS cr DECIMAL(14,2) NULL,
  ADD COLUMN IF NOT EXISTS prclvl CHAR(1) NULL,
  ADD COLUMN IF NOT EXISTS chrStatusCode CHAR(1) NULL,
  ADD COLUMN IF NOT EXISTS chrSalesTaxID CHAR(5) NULL,
  ADD COLUMN IF NOT EXISTS chrPrepaidTax CHAR(1) NULL,
  ADD COLUMN IF NOT EXISTS chrBookingTaxable CHAR(1) NULL,
  ADD COLUMN IF NOT EXISTS chrInclude CHAR(1) NOT NULL DEFAULT 'Y';

-- Sales taxes: one row per tax code, with its state, county, city, rate and ledger account.
ALTER TABLE tblMstSalesTax
  ADD COLUMN IF NOT EXISTS chrState CHAR(2) NULL,
  ADD COLUMN IF NOT EXISTS chrStateName CHAR(30) NULL,
  ADD COLUMN IF NOT EXISTS chrCounty CHAR(20) NULL,
  ADD COLUMN IF NOT EXISTS chrCity CHAR(25) NULL,
  ADD COLUMN IF NOT EXISTS decRate DECIMAL(10,6) NULL,
  ADD COLUMN IF NOT EXISTS chrAcct CHAR(13) NULL,
  ADD COLUMN IF NOT EXISTS chrPrepaid CHAR(1) NULL;

-- Terms: chrTermsCode is the host's trtrm, chrDescription its trdesc; percent, type
-- (D discount / C charge ...), days valid and the terms' ledger account.
ALTER TABLE tblMstTerms
  ADD COLUMN IF NOT EXISTS trpct DECIMAL(9,4) NULL,
  ADD COLUMN IF NOT EXISTS trtype CHAR(1) NULL,
  ADD COLUMN IF NOT EXISTS trdays INT NULL,
  ADD COLUMN IF NOT EXISTS trcash CHAR(1) NULL,
  ADD COLUMN IF NOT EXISTS tracct CHAR(13) NULL;

-- Items: description, sales account (salact, also the key of GetAG21Terms), unit, taxable,
-- default terms, posted price and the six price levels (names in tblMstConfig price_level1..6),
-- fuel/LP/prepaid-sales-tax flags, percent-or-gallon tank fill, BOL EPA group.
ALTER TABLE tblMstItemMaster1
  ADD COLUMN IF NOT EXISTS salact CHAR(13) NULL,
  ADD COLUMN IF NOT EXISTS uom CHAR(10) NULL,
  ADD COLUMN IF NOT EXISTS tax CHAR(1) NULL,
  ADD COLUMN IF NOT EXISTS trm CHAR(2) NULL,
  ADD COLUMN IF NOT EXISTS postprice DECIMAL(14,4) NULL,
  ADD COLUMN IF NOT EXISTS price1 DECIMAL(14,4) NULL,
  ADD COLUMN IF NOT EXISTS price2 DECIMAL(14,4) NULL,
  ADD COLUMN IF NOT EXISTS price3 DECIMAL(14,4) NULL,
  ADD COLUMN IF NOT EXISTS price4 DECIMAL(14,4) NULL,
  ADD COLUMN IF NOT EXISTS price5 DECIMAL(14,4) NULL,
  ADD COLUMN IF NOT EXISTS price6 DECIMAL(14,4) NULL,
  ADD COLUMN IF NOT EXISTS chrFuel CHAR(1) NULL,
  ADD COLUMN IF NOT EXISTS chrLP CHAR(1) NULL,
  ADD COLUMN IF NOT EXISTS chrPrepaidSalesTax CHAR(1) NULL,
  ADD COLUMN IF NOT EXISTS chrPercentOrGal CHAR(1) NULL,
  ADD COLUMN IF NOT EXISTS chrConsignment CHAR(1) NULL,
  ADD COLUMN IF NOT EXISTS epa_group CHAR(60) NULL,
  ADD COLUMN IF NOT EXISTS intSortOrder INT NULL;

-- Locations (bulk plants, bp_no; the driver's own location is loc_no in tblMstConfig).
ALTER TABLE tblMstLocation
  ADD COLUMN IF NOT EXISTS addr1 CHAR(30) NULL,
  ADD COLUMN IF NOT EXISTS addr2 CHAR(30) NULL,
  ADD COLUMN IF NOT EXISTS city CHAR(20) NULL,
  ADD COLUMN IF NOT EXISTS state CHAR(2) NULL,
  ADD COLUMN IF NOT EXISTS zip CHAR(10) NULL,
  ADD COLUMN IF NOT EXISTS phone CHAR(15) NULL;

-- Fuel taxes: one row per tax code (chrFuelTaxID = tax_no, chrDescription = tax_desc); which
-- item pays which tax in which state is in tblMstFuelTaxItems.
ALTER TABLE tblMstFuelTax
  ADD COLUMN IF NOT EXISTS state CHAR(2) NULL,
  ADD COLUMN IF NOT EXISTS tax_ledger CHAR(13) NULL,
  ADD COLUMN IF NOT EXISTS tax_units CHAR(10) NULL,
  ADD COLUMN IF NOT EXISTS tax_type CHAR(1) NULL,
  ADD COLUMN IF NOT EXISTS tax_amount DECIMAL(14,6) NULL,
  ADD COLUMN IF NOT EXISTS ledgerflag CHAR(1) NULL;

-- The selected routes carry the route master's columns too (gallons, dates, will call, K-factor,
-- county, addresses), and a key per row.
ALTER TABLE tblDriverRoutes
  ADD COLUMN IF NOT EXISTS intKey INT NOT NULL AUTO_INCREMENT UNIQUE FIRST,
  ADD COLUMN IF NOT EXISTS ddgal DECIMAL(9,1) NULL,
  ADD COLUMN IF NOT EXISTS dmdate DECIMAL(8,0) NULL,
  ADD COLUMN IF NOT EXISTS ddwill CHAR(1) NULL,
  ADD COLUMN IF NOT EXISTS ddkfac DECIMAL(7,2) NULL,
  ADD COLUMN IF NOT EXISTS dmcoun CHAR(20) NULL,
  ADD COLUMN IF NOT EXISTS deladdr CHAR(90) NULL,
  ADD COLUMN IF NOT EXISTS specinstructions CHAR(120) NULL,
  ADD COLUMN IF NOT EXISTS bitLastUsed BOOLEAN NOT NULL DEFAULT 0;

ALTER TABLE tblRecentCustomers
  ADD COLUMN IF NOT EXISTS dtUsed DATETIME NULL;

-- Vehicle inspection items (one flag each, 1 = checked), remarks and truck; the code reads them
-- as loc_no = chrLocNo, insp_date = dtBillingDate, insp_time = tmInspectionTime, odometer = numOdometer.
ALTER TABLE tblVehicleInspection
  ADD COLUMN IF NOT EXISTS air_comp BOOLEAN NOT NULL DEFAULT 0,
  ADD COLUMN IF NOT EXISTS battery BOOLEAN NOT NULL DEFAULT 0,
  ADD COLUMN IF NOT EXISTS body BOOLEAN NOT NULL DEFAULT 0,
  ADD COLUMN IF NOT EXISTS brakeacces BOOLEAN NOT NULL DEFAULT 0,
  ADD COLUMN IF NOT EXISTS brake BOOLEAN NOT NULL DEFAULT 0,
  ADD COLUMN IF NOT EXISTS clutch BOOLEAN NOT NULL DEFAULT 0,
  ADD COLUMN IF NOT EXISTS driveline BOOLEAN NOT NULL DEFAULT 0,
  ADD COLUMN IF NOT EXISTS engine BOOLEAN NOT NULL DEFAULT 0,
  ADD COLUMN IF NOT EXISTS exhaust BOOLEAN NOT NULL DEFAULT 0,
  ADD COLUMN IF NOT EXISTS fuel_leak BOOLEAN NOT NULL DEFAULT 0,
  ADD COLUMN IF NOT EXISTS oil_leak BOOLEAN NOT NULL DEFAULT 0,
  ADD COLUMN IF NOT EXISTS coolant BOOLEAN NOT NULL DEFAULT 0,
  ADD COLUMN IF NOT EXISTS fire_ext BOOLEAN NOT NULL DEFAULT 0,
  ADD COLUMN IF NOT EXISTS faxle BOOLEAN NOT NULL DEFAULT 0,
  ADD COLUMN IF NOT EXISTS fuel_tanks BOOLEAN NOT NULL DEFAULT 0,
  ADD COLUMN IF NOT EXISTS heater BOOLEAN NOT NULL DEFAULT 0,
  ADD COLUMN IF NOT EXISTS horn BOOLEAN NOT NULL DEFAULT 0,
  ADD COLUMN IF NOT EXISTS lights BOOLEAN NOT NULL DEFAULT 0,
  ADD COLUMN IF NOT EXISTS gauges BOOLEAN NOT NULL DEFAULT 0,
  ADD COLUMN IF NOT EXISTS mirrors BOOLEAN NOT NULL DEFAULT 0,
  ADD COLUMN IF NOT EXISTS mud_flaps BOOLEAN NOT NULL DEFAULT 0,
  ADD COLUMN IF NOT EXISTS oil_press BOOLEAN NOT NULL DEFAULT 0,
  ADD COLUMN IF NOT EXISTS placards BOOLEAN NOT NULL DEFAULT 0,
  ADD COLUMN IF NOT EXISTS radiator BOOLEAN NOT NULL DEFAULT 0,
  ADD COLUMN IF NOT EXISTS rear_end BOOLEAN NOT NULL DEFAULT 0,
  ADD COLUMN IF NOT EXISTS safety BOOLEAN NOT NULL DEFAULT 0,
  ADD COLUMN IF NOT EXISTS springs BOOLEAN NOT NULL DEFAULT 0,
  ADD COLUMN IF NOT EXISTS steering BOOLEAN NOT NULL DEFAULT 0,
  ADD COLUMN IF NOT EXISTS tachograph BOOLEAN NOT NULL DEFAULT 0,
  ADD COLUMN IF NOT EXISTS tanks BOOLEAN NOT NULL DEFAULT 0,
  ADD COLUMN IF NOT EXISTS tires BOOLEAN NOT NULL DEFAULT 0,
  ADD COLUMN IF NOT EXISTS transmisn BOOLEAN NOT NULL DEFAULT 0,
  ADD COLUMN IF NOT EXISTS hoses BOOLEAN NOT NULL DEFAULT 0,
  ADD COLUMN IF NOT EXISTS wheels BOOLEAN NOT NULL DEFAULT 0,
  ADD COLUMN IF NOT EXISTS windows BOOLEAN NOT NULL DEFAULT 0,
  ADD COLUMN IF NOT EXISTS wipers BOOLEAN NOT NULL DEFAULT 0,
  ADD COLUMN IF NOT EXISTS other BOOLEAN NOT NULL DEFAULT 0,
  ADD COLUMN IF NOT EXISTS no_defect BOOLEAN NOT NULL DEFAULT 0,
  ADD COLUMN IF NOT EXISTS remarks VARCHAR(120) NULL,
  ADD COLUMN IF NOT EXISTS truckID CHAR(30) NULL;

-- ---------------------------------------------------------------------------------------------
-- More master tables received from the office.

-- Customers' tanks: size, product, delivery address and instructions, last delivery.
CREATE TABLE IF NOT EXISTS tblMstCustomerTank (
  cust_id CHAR(10) NOT NULL,
  tank_no CHAR(4) NOT NULL,
  tank_size DECIMAL(7,0) NULL,
  item_no CHAR(15) NULL,
  tank_desc CHAR(30) NULL,
  serial_no CHAR(20) NULL,
  deladdr1 CHAR(30) NULL,
  deladdr2 CHAR(30) NULL,
  delcity CHAR(20) NULL,
  delstate CHAR(2) NULL,
  delzip CHAR(10) NULL,
  specinstructions CHAR(120) NULL,
  last_del_date DATETIME NULL,
  last_del_gals DECIMAL(9,1) NULL,
  kfactor DECIMAL(7,2) NULL,
  tax CHAR(1) NULL,
  PRIMARY KEY (cust_id, tank_no)
);

-- Customers' accounts receivable: balance, current payment due, aged 31/61/91 days, last payment.
CREATE TABLE IF NOT EXISTS tblMstCustomerAR (
  cust_id CHAR(10) NOT NULL PRIMARY KEY,
  currentbal DECIMAL(14,2) NULL,
  cpay DECIMAL(14,2) NULL,
  d31 DECIMAL(14,2) NULL,
  d61 DECIMAL(14,2) NULL,
  d91 DECIMAL(14,2) NULL,
  budget DECIMAL(14,2) NULL,
  chrLastPaymentAmt CHAR(15) NULL,
  chrLastPaymentDate CHAR(10) NULL
);

-- Customers' notes, one line each, in line order.
CREATE TABLE IF NOT EXISTS tblMstCustomerNotes (
  cust_id CHAR(10) NOT NULL,
  intLine INT NOT NULL,
  comment VARCHAR(240) NULL,
  PRIMARY KEY (cust_id, intLine)
);

-- Posted price and price levels of an item at a location (ChangeProductPrices edits postprice).
CREATE TABLE IF NOT EXISTS tblMstItemPrice (
  bp_no CHAR(3) NOT NULL,
  initm CHAR(15) NOT NULL,
  postprice DECIMAL(14,4) NULL,
  price1 DECIMAL(14,4) NULL,
  price2 DECIMAL(14,4) NULL,
  price3 DECIMAL(14,4) NULL,
  price4 DECIMAL(14,4) NULL,
  price5 DECIMAL(14,4) NULL,
  price6 DECIMAL(14,4) NULL,
  PRIMARY KEY (bp_no, initm)
);

-- Which fuel tax (tax_no) an item pays in a state.
CREATE TABLE IF NOT EXISTS tblMstFuelTaxItems (
  item_no CHAR(15) NOT NULL,
  state CHAR(2) NOT NULL,
  tax_no CHAR(10) NOT NULL,
  exempt CHAR(1) NULL,
  PRIMARY KEY (item_no, state, tax_no)
);

-- Customers exempt from a fuel tax on an item.
CREATE TABLE IF NOT EXISTS tblMstFuelTaxExempt (
  patr_no CHAR(10) NOT NULL,
  item_no CHAR(15) NOT NULL,
  state CHAR(2) NOT NULL,
  tax_no CHAR(10) NOT NULL,
  PRIMARY KEY (patr_no, item_no, state, tax_no)
);

-- Item discounts at a location: description, amount per unit, minimum quantity, print and pay
-- order flags, ledger account; a second description/amount line.
CREATE TABLE IF NOT EXISTS tblMstDiscounts (
  intKey INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  dsloc CHAR(3) NULL,
  dsitem CHAR(15) NOT NULL,
  dsdesc CHAR(35) NULL,
  dsamt DECIMAL(14,4) NULL,
  dsqty DECIMAL(14,2) NULL,
  dsprt CHAR(1) NULL,
  dspord CHAR(1) NULL,
  dsdesc1 CHAR(35) NULL,
  dsamt1 DECIMAL(14,4) NULL,
  dsacct CHAR(5) NULL
);

-- Bookings (contracts): customer, item, location, terms, booked, delivered and prepaid amounts.
CREATE TABLE IF NOT EXISTS tblMstBookings (
  intKey INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  cust_id CHAR(10) NOT NULL,
  initm CHAR(15) NOT NULL,
  bp_no CHAR(3) NULL,
  term CHAR(2) NULL,
  bkprice DECIMAL(14,4) NULL,
  BkdAmt DECIMAL(14,2) NULL,
  AmtDel DECIMAL(14,2) NULL,
  PpdAmt DECIMAL(14,2) NULL,
  Used DECIMAL(14,2) NULL,
  chrTaxable CHAR(1) NULL,
  chrContractNo CHAR(10) NULL,
  dtExpires DATETIME NULL
);

-- Splits: the customers (spcust) sharing a lot (splot) at a location, with their percent.
CREATE TABLE IF NOT EXISTS tblMstSplits (
  splot CHAR(10) NOT NULL,
  spcust CHAR(10) NOT NULL,
  sploc CHAR(3) NOT NULL DEFAULT '',
  spprct DECIMAL(7,3) NULL,
  spbook CHAR(1) NULL,
  spcomm CHAR(30) NULL,
  PRIMARY KEY (splot, spcust, sploc)
);

-- Special (customer) prices of items.
CREATE TABLE IF NOT EXISTS tblMstSpecialPricing (
  cust_id CHAR(10) NOT NULL,
  initm CHAR(15) NOT NULL,
  bp_no CHAR(3) NOT NULL DEFAULT '',
  custprice DECIMAL(14,4) NULL,
  dtExpires DATETIME NULL,
  PRIMARY KEY (cust_id, initm, bp_no)
);

-- Customer status codes (GetStatusCodeItems).
CREATE TABLE IF NOT EXISTS tblMstStatusCodes (
  chrID CHAR(1) NOT NULL PRIMARY KEY,
  chrDesc CHAR(30) NULL
);

-- The office's routes: driver, route order/priority, route, stop, customer tank, size,
-- commodity, next delivery day, gallons, last date, will call, K-factor, county, addresses.
CREATE TABLE IF NOT EXISTS tblMstRoutes (
  intKey INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  dmdriv CHAR(3) NOT NULL,
  dmrtpr CHAR(2) NULL,
  rmrte CHAR(5) NOT NULL,
  dmrtsq DECIMAL(5,0) NULL,
  dmpat CHAR(10) NOT NULL,
  dmtank DECIMAL(3,0) NULL,
  dmtsze DECIMAL(7,0) NULL,
  dmcomm CHAR(15) NULL,
  dmndd DECIMAL(8,0) NULL,
  ddgal DECIMAL(9,1) NULL,
  dmdate DECIMAL(8,0) NULL,
  ddwill CHAR(1) NULL,
  ddkfac DECIMAL(7,2) NULL,
  dmcoun CHAR(20) NULL,
  bp_no CHAR(3) NULL,
  deladdr CHAR(90) NULL,
  specinstructions CHAR(120) NULL
);

-- Substitute cross-reference: the items that may be sold in place of an item (Setup >
-- substitute products; chrSaleItem '' marks an item entered with no sale item yet).
CREATE TABLE IF NOT EXISTS tblSubstituteItems (
  chrSubstituteItem CHAR(15) NOT NULL,
  chrSaleItem CHAR(15) NOT NULL DEFAULT '',
  PRIMARY KEY (chrSubstituteItem, chrSaleItem)
);

-- Product codes of items on each truck meter (1, 2).
CREATE TABLE IF NOT EXISTS tblMeterProductCode (
  Inv_Item CHAR(20) NOT NULL,
  meterno INT NOT NULL,
  Meter_Product_Code CHAR(20) NULL,
  PRIMARY KEY (Inv_Item, meterno)
);

-- ---------------------------------------------------------------------------------------------
-- The driver's transactions (sent to the office). Columns as the office's send records name
-- them; the Insert* procedures' parameters map: chrTicketID ticket_no, chrCustomerID patr_no,
-- decTankNo tank_no, dtBillingDate sdate, chrDriverID loc_no, chrSplitLocation s_loc, chrSplitLot
-- s_lot, chrDetOrTax detlortax, chrTermsDesc trm_desc, chrDiscountAcct disc_acct, chrSalesTaxAcct
-- stax_acct, decAmountTaxed amt_taxed, intPBKey pb_key, bitVoid void, bitTransmited transmitd.

-- One row per ticket (invoice, delivery document, receipt, transfer): type, date, customer,
-- driver, total, whether it may be billed, voided, sent.
CREATE TABLE IF NOT EXISTS tblDrvBillingHeader (
  intKey INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  rec_type CHAR(1) NULL,
  ticket_no CHAR(9) NOT NULL,
  bdate DATETIME NULL,
  btime CHAR(5) NULL,
  tran_type CHAR(3) NULL,
  patr_no CHAR(10) NULL,
  tank_no CHAR(4) NULL,
  driver_no CHAR(3) NULL,
  loc_no CHAR(3) NULL,
  term_code CHAR(2) NULL,
  pay_type CHAR(1) NULL,
  card_no CHAR(19) NULL,
  amount DECIMAL(14,2) NULL,
  tax_amount DECIMAL(14,2) NULL,
  ok_to_bill CHAR(1) NULL,
  void BOOLEAN NOT NULL DEFAULT 0,
  transmitd BOOLEAN NOT NULL DEFAULT 0,
  chrCommentType CHAR(3) NULL,
  chrComment CHAR(30) NULL,
  KEY (ticket_no)
);

-- Invoice lines (InsertInvoiceDetail, InsertInvoiceDetailwithMeter): item, quantity, price,
-- amount, discounts, terms, tank, splits, taxes applied.
CREATE TABLE IF NOT EXISTS tblDrvBillingDetail (
  intKey INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  ticket_no CHAR(9) NOT NULL,
  patr_no CHAR(10) NULL,
  tank_no CHAR(4) NULL,
  sdate DATETIME NULL,
  amount DECIMAL(14,4) NULL,
  quantity DECIMAL(14,4) NULL,
  unit_price DECIMAL(14,4) NULL,
  uom CHAR(10) NULL,
  description CHAR(30) NULL,
  tankfull DECIMAL(14,4) NULL,
  rec_type CHAR(1) NULL,
  loc_no CHAR(3) NULL,
  pay_type CHAR(4) NULL,
  disc_pu DECIMAL(14,4) NULL,
  term_code CHAR(2) NULL,
  sales_acct CHAR(13) NULL,
  item_no CHAR(15) NULL,
  card_no CHAR(19) NULL,
  discdesc1 CHAR(35) NULL,
  discpu1 DECIMAL(14,4) NULL,
  discamt1 DECIMAL(14,4) NULL,
  discdesc2 CHAR(35) NULL,
  discpu2 DECIMAL(14,4) NULL,
  discamt2 DECIMAL(14,4) NULL,
  discdesc3 CHAR(35) NULL,
  discpu3 DECIMAL(14,4) NULL,
  discamt3 DECIMAL(14,4) NULL,
  discavail DECIMAL(14,4) NULL,
  s_loc CHAR(3) NULL,
  s_lot CHAR(5) NULL,
  detlortax CHAR(1) NULL,
  legend CHAR(2) NULL,
  trm_desc CHAR(25) NULL,
  ppdapplied DECIMAL(14,4) NULL,
  void BOOLEAN NOT NULL DEFAULT 0,
  transmitd BOOLEAN NOT NULL DEFAULT 0,
  disc_acct CHAR(5) NULL,
  stax_acct CHAR(5) NULL,
  amt_taxed DECIMAL(14,4) NULL,
  sales_tax_id CHAR(5) NULL,
  fuel_tax_id CHAR(2) NULL,
  pb_key DECIMAL(10,0) NULL,
  chrStatusCode CHAR(1) NULL,
  chrComment CHAR(30) NULL,
  chrFullType CHAR(1) NULL,
  dblSalesTaxRate DECIMAL(14,6) NULL,
  KEY (ticket_no)
);

-- Sales tax lines of a ticket (InsertSalesTax), same columns as the invoice lines.
CREATE TABLE IF NOT EXISTS tblDrvSalesTax LIKE tblDrvBillingDetail;

-- Cash discount lines of a ticket (InsertCashDiscount), same columns as the invoice lines.
CREATE TABLE IF NOT EXISTS tblDrvSalesDiscount LIKE tblDrvBillingDetail;

-- Tax lines of a delivery document (InsertDeliveryDocumentTaxes), as the invoice lines.
CREATE TABLE IF NOT EXISTS tblDrvDelDocTaxes LIKE tblDrvBillingDetail;

-- Delivery documents (no price shown to the customer): header and item lines
-- (InsertDeliveryDocumentHeader/Detail; chrTax tax, chrPriceSchd priceschd, chrOvrDesc ovr_desc,
-- chrMinorNo minor_no, chrSupplNo suppl_no, chrOtherNo other_no, chrTermCode terms, chrTranType tran_type).
CREATE TABLE IF NOT EXISTS tblDrvDelDocHeader (
  intKey INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  rec_type CHAR(1) NULL,
  ticket_no CHAR(9) NOT NULL,
  patr_no CHAR(10) NULL,
  tank_no CHAR(4) NULL,
  sdate DATETIME NULL,
  loc_no CHAR(3) NULL,
  item_no CHAR(15) NULL,
  quantity DECIMAL(14,4) NULL,
  unit_price DECIMAL(14,4) NULL,
  tax CHAR(1) NULL,
  priceschd CHAR(1) NULL,
  ovr_desc CHAR(30) NULL,
  minor_no CHAR(30) NULL,
  suppl_no CHAR(4) NULL,
  other_no CHAR(6) NULL,
  reserved CHAR(6) NULL,
  terms CHAR(2) NULL,
  detlortax CHAR(1) NULL,
  tran_type CHAR(1) NULL,
  pb_key DECIMAL(10,0) NULL,
  chrStatusCode CHAR(1) NULL,
  chrComment CHAR(30) NULL,
  void BOOLEAN NOT NULL DEFAULT 0,
  transmitd BOOLEAN NOT NULL DEFAULT 0,
  KEY (ticket_no)
);
CREATE TABLE IF NOT EXISTS tblDrvDelDocDetail (
  intKey INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  rec_type CHAR(1) NULL,
  ticket_no CHAR(9) NOT NULL,
  patr_no CHAR(10) NULL,
  tank_no CHAR(4) NULL,
  sdate DATETIME NULL,
  loc_no CHAR(3) NULL,
  item_no CHAR(15) NULL,
  quantity DECIMAL(14,4) NULL,
  unit_price DECIMAL(14,4) NULL,
  tax CHAR(1) NULL,
  priceschd CHAR(1) NULL,
  ovr_desc CHAR(30) NULL,
  minor_no CHAR(30) NULL,
  suppl_no CHAR(4) NULL,
  other_no CHAR(6) NULL,
  reserved CHAR(6) NULL,
  terms CHAR(2) NULL,
  detlortax CHAR(1) NULL,
  tran_type CHAR(1) NULL,
  pb_key DECIMAL(10,0) NULL,
  chrStatusCode CHAR(1) NULL,
  chrComment CHAR(30) NULL,
  void BOOLEAN NOT NULL DEFAULT 0,
  transmitd BOOLEAN NOT NULL DEFAULT 0,
  KEY (ticket_no)
);

-- How a delivery document's quantity is split among up to seven customers (share, booked flag).
CREATE TABLE IF NOT EXISTS tblDrvDelDocSplits (
  intKey INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  rec_type CHAR(1) NULL,
  ticket_no CHAR(9) NOT NULL,
  patr1 CHAR(10) NULL, patr2 CHAR(10) NULL, patr3 CHAR(10) NULL, patr4 CHAR(10) NULL,
  patr5 CHAR(10) NULL, patr6 CHAR(10) NULL, patr7 CHAR(10) NULL,
  patr1share DECIMAL(7,3) NULL, patr2share DECIMAL(7,3) NULL, patr3share DECIMAL(7,3) NULL,
  patr4share DECIMAL(7,3) NULL, patr5share DECIMAL(7,3) NULL, patr6share DECIMAL(7,3) NULL,
  patr7share DECIMAL(7,3) NULL,
  patr1book CHAR(1) NULL, patr2book CHAR(1) NULL, patr3book CHAR(1) NULL, patr4book CHAR(1) NULL,
  patr5book CHAR(1) NULL, patr6book CHAR(1) NULL, patr7book CHAR(1) NULL,
  reserved CHAR(25) NULL,
  transmitd BOOLEAN NOT NULL DEFAULT 0,
  KEY (ticket_no)
);

-- Payments received (InsertReceiptDetail; chrAcct acct) and what the receipt prints
-- (UpdateReceiptPrintDetail: time, pay type, check/card number, comment type).
CREATE TABLE IF NOT EXISTS tblDrvReceipts (
  intKey INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  ticket_no CHAR(9) NOT NULL,
  patr_no CHAR(10) NULL,
  sdate DATETIME NULL,
  btime CHAR(5) NULL,
  amount DECIMAL(14,2) NULL,
  description CHAR(20) NULL,
  rec_type CHAR(1) NULL,
  loc_no CHAR(3) NULL,
  pay_type CHAR(1) NULL,
  chrPayTypeDesc CHAR(20) NULL,
  chrCheckCardNo CHAR(40) NULL,
  term_code CHAR(2) NULL,
  acct CHAR(5) NULL,
  chrCommentType CHAR(3) NULL,
  void BOOLEAN NOT NULL DEFAULT 0,
  transmitd BOOLEAN NOT NULL DEFAULT 0,
  KEY (ticket_no)
);

-- Comments printed on a ticket, by comment type (InsertInvoiceComment, GetComment).
CREATE TABLE IF NOT EXISTS tblDrvTicketComments (
  ticket_no CHAR(15) NOT NULL,
  chrCommentType CHAR(3) NOT NULL,
  chrComment VARCHAR(240) NULL,
  dtBillingDate DATETIME NULL,
  transmitd BOOLEAN NOT NULL DEFAULT 0,
  PRIMARY KEY (ticket_no, chrCommentType)
);

-- Transfers between locations and line flushes (tran_type as UpdateTransferInventory's chrType);
-- the code reads Key, ItemID, Quantity, FromLoc, ToLoc, ToSubLoc, Comment, BillingDate.
CREATE TABLE IF NOT EXISTS tblDrvTransfers (
  intKey INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  ticket_no CHAR(9) NOT NULL,
  tran_type CHAR(8) NULL,
  item_no CHAR(15) NULL,
  quantity DECIMAL(14,4) NULL,
  from_loc CHAR(3) NULL,
  to_loc CHAR(3) NULL,
  to_sub_loc CHAR(3) NULL,
  comment CHAR(35) NULL,
  tdate DATETIME NULL,
  driver_no CHAR(3) NULL,
  void BOOLEAN NOT NULL DEFAULT 0,
  transmitd BOOLEAN NOT NULL DEFAULT 0,
  KEY (ticket_no)
);

-- Meter readings of a delivery (Type INV invoice, TRN transfer, LFT line flush, BD begin day):
-- start/end gallons and totalizer of meter 1 and 2, meter ticket, truck, driver, product.
CREATE TABLE IF NOT EXISTS tblMeterRecord (
  intMeterRecordID INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  MeterRecordDate DATETIME NULL,
  meterRecordTime CHAR(15) NULL,
  StartGallons DECIMAL(14,2) NULL,
  EndGallons DECIMAL(14,2) NULL,
  TotalizerRegister DECIMAL(14,2) NULL,
  MeterSaleTicket VARCHAR(100) NULL,
  MeterTruckNumber VARCHAR(50) NULL,
  MeterDriverNumber CHAR(15) NULL,
  MeterNumber INT NULL,
  MeterUsedInID VARCHAR(50) NULL,
  ItemID VARCHAR(20) NULL,
  Type CHAR(3) NULL,
  TicketNo CHAR(15) NULL,
  StartGallons2 DECIMAL(14,2) NULL,
  EndGallons2 DECIMAL(14,2) NULL,
  TotalizerRegister2 DECIMAL(14,2) NULL,
  ItemID2 CHAR(15) NULL,
  MeterSaleTicket2 VARCHAR(100) NULL,
  MeterProduct1 CHAR(100) NULL,
  MeterProduct2 CHAR(100) NULL,
  Notes VARCHAR(100) NULL,
  dtCurrentDate DATETIME NULL,
  KEY (TicketNo)
);

-- The tank wagon's inventory per item: day's opening, loaded, returned, sold, transferred,
-- end and actual (measured) inventory, loss/gain, last load (bulk plant, time, date, BOL ticket).
CREATE TABLE IF NOT EXISTS tblTankInventory (
  chrDriverID CHAR(3) NOT NULL,
  item_no CHAR(15) NOT NULL,
  beg_inv DECIMAL(14,2) NOT NULL DEFAULT 0,
  open_inv DECIMAL(14,2) NOT NULL DEFAULT 0,
  loaded DECIMAL(14,2) NOT NULL DEFAULT 0,
  returned DECIMAL(14,2) NOT NULL DEFAULT 0,
  sold DECIMAL(14,2) NOT NULL DEFAULT 0,
  transferred DECIMAL(14,2) NOT NULL DEFAULT 0,
  end_inv DECIMAL(14,2) NOT NULL DEFAULT 0,
  clos_inv DECIMAL(14,2) NOT NULL DEFAULT 0,
  actualinv DECIMAL(14,2) NOT NULL DEFAULT 0,
  daily_lg DECIMAL(14,2) NOT NULL DEFAULT 0,
  bp_no CHAR(3) NULL,
  load_time CHAR(8) NULL,
  load_date DATETIME NULL,
  ticket_no CHAR(9) NULL,
  PRIMARY KEY (chrDriverID, item_no)
);

-- Non-bulk items the driver carries, with the quantity on the truck (InsertInventoryItem).
CREATE TABLE IF NOT EXISTS tblItemInventory (
  chrDriverID CHAR(10) NOT NULL,
  chrItemID CHAR(15) NOT NULL,
  chrItemDesc CHAR(30) NULL,
  decQuantity DECIMAL(14,2) NOT NULL DEFAULT 0,
  PRIMARY KEY (chrDriverID, chrItemID)
);

-- Month-to-date gallons per item: sales, bookings, transfers, line flushes, over/short.
CREATE TABLE IF NOT EXISTS tblMTDGallons (
  chrDriverID CHAR(3) NOT NULL,
  item_no CHAR(15) NOT NULL,
  dtMonth DATETIME NOT NULL,
  sale_gals DECIMAL(14,2) NOT NULL DEFAULT 0,
  book_gals DECIMAL(14,2) NOT NULL DEFAULT 0,
  tran_gals DECIMAL(14,2) NOT NULL DEFAULT 0,
  flush_gals DECIMAL(14,2) NOT NULL DEFAULT 0,
  total_gals DECIMAL(14,2) NOT NULL DEFAULT 0,
  ovrshrt DECIMAL(14,2) NOT NULL DEFAULT 0,
  PRIMARY KEY (chrDriverID, item_no, dtMonth)
);

-- Bills of lading (loading the tank wagon at a bulk plant) and their item lines.
CREATE TABLE IF NOT EXISTS tblBillOfLading (
  ticket_no CHAR(9) NOT NULL PRIMARY KEY,
  chrDriverID CHAR(3) NULL,
  chrDriverName CHAR(30) NULL,
  shipping_origin CHAR(30) NULL,
  load_time CHAR(8) NULL,
  load_date DATETIME NULL,
  chrCompName CHAR(30) NULL,
  addr1 CHAR(30) NULL,
  addr2 CHAR(30) NULL,
  emergency_phone CHAR(30) NULL,
  ct_pers_phone CHAR(50) NULL,
  bp_no CHAR(3) NULL,
  void BOOLEAN NOT NULL DEFAULT 0,
  transmitd BOOLEAN NOT NULL DEFAULT 0
);
CREATE TABLE IF NOT EXISTS tblBillOfLadingDetail (
  ticket_no CHAR(9) NOT NULL,
  item_no CHAR(15) NOT NULL,
  beg_inv DECIMAL(14,2) NULL,
  loaded DECIMAL(14,2) NULL,
  returned DECIMAL(14,2) NULL,
  end_inv DECIMAL(14,2) NULL,
  PRIMARY KEY (ticket_no, item_no)
);

-- Each ticket number taken, by type (the last one of each type is also in tblMstConfig:
-- last_tick, last_deld, last_rpay, last_tran, last_ladr).
CREATE TABLE IF NOT EXISTS tblTicketNumbers (
  chrType CHAR(10) NOT NULL,
  chrTicketID CHAR(9) NOT NULL,
  dtUsed DATETIME NULL,
  PRIMARY KEY (chrType, chrTicketID)
);

-- Items sold in place of another on a ticket (InsertItemCrossReference).
CREATE TABLE IF NOT EXISTS tblDrvItemCrossReference (
  intKey INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  chrSoldItem CHAR(15) NOT NULL,
  chrSubstituteItem CHAR(15) NOT NULL,
  dtBillingDate DATETIME NULL,
  chrTicketID CHAR(9) NULL
);

-- ---------------------------------------------------------------------------------------------
-- The driver's checklists and lists.

-- LP hose and piping check, one per billing date: each hose/piping/valve/tank item OK (o),
-- defective (d) and its explanation; hose ID, hose date, tank OK.
CREATE TABLE IF NOT EXISTS tblHosePipingInspection (
  currentdate DATETIME NOT NULL PRIMARY KEY,
  trcktnknum CHAR(30) NULL,
  delhose1o BOOLEAN NOT NULL DEFAULT 0,
  delhose1d BOOLEAN NOT NULL DEFAULT 0,
  delhose1ex CHAR(50) NULL,
  delhose2o BOOLEAN NOT NULL DEFAULT 0,
  delhose2d BOOLEAN NOT NULL DEFAULT 0,
  delhose2ex CHAR(50) NULL,
  delhose3o BOOLEAN NOT NULL DEFAULT 0,
  delhose3d BOOLEAN NOT NULL DEFAULT 0,
  delhose3ex CHAR(50) NULL,
  delhose4o BOOLEAN NOT NULL DEFAULT 0,
  delhose4d BOOLEAN NOT NULL DEFAULT 0,
  delhose4ex CHAR(50) NULL,
  delhose5o BOOLEAN NOT NULL DEFAULT 0,
  delhose5d BOOLEAN NOT NULL DEFAULT 0,
  delhose5ex CHAR(50) NULL,
  delhose6o BOOLEAN NOT NULL DEFAULT 0,
  delhose6d BOOLEAN NOT NULL DEFAULT 0,
  delhose6ex CHAR(50) NULL,
  delhose7o BOOLEAN NOT NULL DEFAULT 0,
  delhose7d BOOLEAN NOT NULL DEFAULT 0,
  delhose7ex CHAR(50) NULL,
  delhose8o BOOLEAN NOT NULL DEFAULT 0,
  delhose8d BOOLEAN NOT NULL DEFAULT 0,
  delhose8ex CHAR(50) NULL,
  delhose9o BOOLEAN NOT NULL DEFAULT 0,
  delhose9d BOOLEAN NOT NULL DEFAULT 0,
  delhose9ex CHAR(50) NULL,
  piping1o BOOLEAN NOT NULL DEFAULT 0,
  piping1d BOOLEAN NOT NULL DEFAULT 0,
  piping1exp CHAR(50) NULL,
  piping2o BOOLEAN NOT NULL DEFAULT 0,
  piping2d BOOLEAN NOT NULL DEFAULT 0,
  piping2exp CHAR(50) NULL,
  piping3o BOOLEAN NOT NULL DEFAULT 0,
  piping3d BOOLEAN NOT NULL DEFAULT 0,
  piping3exp CHAR(50) NULL,
  piping4o BOOLEAN NOT NULL DEFAULT 0,
  piping4d BOOLEAN NOT NULL DEFAULT 0,
  piping4exp CHAR(50) NULL,
  piping5o BOOLEAN NOT NULL DEFAULT 0,
  piping5d BOOLEAN NOT NULL DEFAULT 0,
  piping5exp CHAR(50) NULL,
  piping6o BOOLEAN NOT NULL DEFAULT 0,
  piping6d BOOLEAN NOT NULL DEFAULT 0,
  piping6exp CHAR(50) NULL,
  piping7o BOOLEAN NOT NULL DEFAULT 0,
  piping7d BOOLEAN NOT NULL DEFAULT 0,
  piping7exp CHAR(50) NULL,
  piping8o BOOLEAN NOT NULL DEFAULT 0,
  piping8d BOOLEAN NOT NULL DEFAULT 0,
  piping8exp CHAR(50) NULL,
  evalveo BOOLEAN NOT NULL DEFAULT 0,
  evalved BOOLEAN NOT NULL DEFAULT 0,
  evalveexpl CHAR(50) NULL,
  tank1o BOOLEAN NOT NULL DEFAULT 0,
  tank1d BOOLEAN NOT NULL DEFAULT 0,
  tank1expl CHAR(50) NULL,
  tank2o BOOLEAN NOT NULL DEFAULT 0,
  tank2d BOOLEAN NOT NULL DEFAULT 0,
  tank2expl CHAR(50) NULL,
  tank3o BOOLEAN NOT NULL DEFAULT 0,
  tank3d BOOLEAN NOT NULL DEFAULT 0,
  tank3expl CHAR(50) NULL,
  tank4o BOOLEAN NOT NULL DEFAULT 0,
  tank4d BOOLEAN NOT NULL DEFAULT 0,
  tank4expl CHAR(50) NULL,
  hoseidnum CHAR(50) NULL,
  hosedate DATETIME NULL,
  tankok BOOLEAN NOT NULL DEFAULT 0
);

-- LP per-transfer, daily and monthly checks, one row per billing date and location.
CREATE TABLE IF NOT EXISTS tblTranDayMonthInspection (
  currentdate DATETIME NOT NULL,
  location CHAR(3) NOT NULL,
  currenttime CHAR(8) NULL,
  pertrans1 BOOLEAN NOT NULL DEFAULT 0,
  pertrans2 BOOLEAN NOT NULL DEFAULT 0,
  pertrans3 BOOLEAN NOT NULL DEFAULT 0,
  pertrans4 BOOLEAN NOT NULL DEFAULT 0,
  pertrans5 BOOLEAN NOT NULL DEFAULT 0,
  daily BOOLEAN NOT NULL DEFAULT 0,
  monthly1 BOOLEAN NOT NULL DEFAULT 0,
  monthly2 BOOLEAN NOT NULL DEFAULT 0,
  monthly3 BOOLEAN NOT NULL DEFAULT 0,
  monthly4 BOOLEAN NOT NULL DEFAULT 0,
  PRIMARY KEY (currentdate, location)
);

-- The driver's favourite items, in the order the invoice lists them.
CREATE TABLE IF NOT EXISTS tblFavoriteItems (
  chrItemID CHAR(15) NOT NULL PRIMARY KEY,
  chrItemDesc CHAR(30) NULL,
  intSortOrder INT NULL
);

-- ---------------------------------------------------------------------------------------------
-- Work tables the code reads directly (typed DataSet ET2000TSDataSet3).

-- A customer's bookings as View Customer Bookings prints them (filled by GetCustomerBookingsView).
CREATE TABLE IF NOT EXISTS tblViewTempTs1 (
  intkey INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  `Item#` CHAR(15) NULL,
  Description CHAR(30) NULL,
  Location CHAR(30) NULL,
  term CHAR(25) NULL,
  BkdAmt CHAR(15) NULL,
  AmtDel CHAR(15) NULL,
  PpdAmt CHAR(15) NULL,
  Used CHAR(15) NULL
);

-- A receipt of payment's print lines (UpdateReceiptPrintDetail fills it for one ticket,
-- GetReceiptPrintDetail reads it back).
CREATE TABLE IF NOT EXISTS tblReceiptPrintDetail (
  intKey INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  TicketID CHAR(15) NULL,
  BillingDate DATETIME NULL,
  BillingTime CHAR(5) NULL,
  CoopName CHAR(35) NULL,
  CoopAddr1 CHAR(35) NULL,
  CoopAddr2 CHAR(35) NULL,
  Driver CHAR(40) NULL,
  CustomerName CHAR(50) NULL,
  CustomerAddr1 CHAR(35) NULL,
  CustomerCityStZip CHAR(40) NULL,
  DetailLine CHAR(80) NULL,
  TicketComment VARCHAR(240) NULL
);

-- Label/value lines of a customer's route view.
CREATE TABLE IF NOT EXISTS tblMstCustomerRouteTemp (
  intKey INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  chrLabel CHAR(40) NULL,
  chrValue VARCHAR(120) NULL
);

-- What File Transfer sends (TableType 'Send') and receives ('Receive'): the table, its
-- description, the office file's base name (SourceTable) and the send file's name part
-- (OutputFile, sent as YYMMDD<OutputFile>.<driver>); chrHostType '' serves every host.
CREATE TABLE IF NOT EXISTS tblSendReceiveList (
  intID INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  TableType CHAR(10) NOT NULL,
  TableName CHAR(30) NOT NULL,
  TableDesc CHAR(40) NULL,
  SourceTable CHAR(30) NULL,
  OutputFile CHAR(10) NULL,
  chrHostType CHAR(10) NOT NULL DEFAULT '',
  intSortOrder INT NULL,
  UNIQUE KEY (TableType, TableName, chrHostType)
);
