-- ET2000TS: the procedures of Setup & Utilities and Secured Setup & Utilities (ticket message,
-- product prices, substitute and favourite items, meter product codes, backup date, the Ticket
-- Controls and System Controls pages, Import/Export Configuration).
USE ET2000TS;

-- Which settings each page of Change Ticket Controls (pages 1-10) and Change System Controls
-- (pages 21-29) shows: intPageNumber is the page, intSortOrder the field's place on it (the
-- Ticket Controls pages fill their fields by row order). Values already set are kept.
INSERT INTO tblMstConfig (chrID, chrParamValue, intPageNumber, intSortOrder) VALUES
  ('prncoopnam', '', 1, 1),
  ('disc_detail', '', 1, 2),
  ('standard_inv_or_calc_disc', '', 1, 3),
  ('print_disc_details', '', 1, 4),
  ('chg_prices', '', 1, 5),
  ('ftaxinp', '', 1, 6),
  ('ovr_stax', '', 1, 7),
  ('credit_limit_or_6190_bal', '', 1, 8),
  ('chargecash', '', 1, 9),
  ('force_creation_of_cash', '', 1, 10),
  ('bulk_plant_force_cash', '', 1, 11),
  ('charge_new', '', 1, 12),
  ('ok_to_bill', '', 2, 1),
  ('price_delivery_doc', '', 2, 2),
  ('print_extended_price', '', 2, 3),
  ('tbd_flag', '', 2, 4),
  ('cshd_flag', '', 2, 5),
  ('apply_terms_disc_non_fuel', '', 2, 6),
  ('enable_prepaid_line_item', '', 2, 7),
  ('amt_use_prepaid', '', 2, 8),
  ('begin_date_for_use', '', 2, 9),
  ('end_date_for_use', '', 2, 10),
  ('prepaid_terms_code', '', 2, 11),
  ('auto_display_AR', '', 2, 12),
  ('show_tanks_on_invoice', '', 3, 1),
  ('cshd_code', '', 3, 2),
  ('pay_on_acct_ledger_code', '', 3, 3),
  ('disc_allowed_ledger_code', '', 3, 4),
  ('print_terms_on_invoice', '', 3, 5),
  ('allow_driver_select_terms', '', 3, 6),
  ('price_levels_for_cust', '', 3, 7),
  ('prepaid_sales_tax_%', '', 3, 8),
  ('printdeldoctotals', '', 3, 9),
  ('CT_PERS_phone_number', '', 3, 10),
  ('emerg_phone_CT_or_Pers', '', 3, 11),
  ('emergency_customer_code', '', 3, 12),
  ('print_%_full_on_invoice', '', 4, 1),
  ('AR_system_%_full', '', 4, 2),
  ('require_%_full', '', 4, 3),
  ('use_%_liquid_fuel_also', '', 4, 4),
  ('driver_consol_#_as_book_#', '', 4, 5),
  ('list_favorite_items', '', 4, 6),
  ('def_bulk_loc_as_rec_loc', '', 4, 7),
  ('dummy_delivery_document', '', 4, 8),
  ('turn_off_cust_signature', '', 4, 9),
  ('show_summit_comment_line', '', 4, 10),
  ('IL_SET_Number', '', 4, 11),
  ('Accept e-Signatures', '', 4, 12),
  ('e_sign_invoice', '', 5, 1),
  ('e_sign_vip', '', 5, 2),
  ('e_sign_lp_piping_Check', '', 5, 3),
  ('e_sign_daily_month_check', '', 5, 4),
  ('e_sign_bill_lading', '', 5, 5),
  ('e_sign_payment', '', 5, 6),
  ('Generic_Options', '', 6, 1),
  ('Default_Trans_Type', '', 6, 2),
  ('Prompt_Booking', '', 6, 3),
  ('Prompt_Cust_Ac_Status', '', 6, 4),
  ('Prompt_Terms', '', 6, 5),
  ('Prompt_Comment', '', 6, 6),
  ('Warn_SalesTax_Mismatch', '', 6, 7),
  ('price_level1', '', 7, 1),
  ('price_level2', '', 7, 2),
  ('price_level3', '', 7, 3),
  ('price_level4', '', 7, 4),
  ('price_level5', '', 7, 5),
  ('price_level6', '', 7, 6),
  ('fuel_item_id1', '', 8, 1),
  ('fuel_item_id2', '', 8, 2),
  ('fuel_item_id3', '', 8, 3),
  ('fuel_item_id4', '', 8, 4),
  ('fuel_item_id5', '', 8, 5),
  ('Terms Message', '', 9, 1),
  ('ticket_message', '', 10, 1),
  ('stax_state', '', 21, 1),
  ('degreedays', '', 21, 2),
  ('host_type', '', 21, 3),
  ('bill_date', '', 21, 4),
  ('last_tick', '', 21, 5),
  ('last_ladr', '', 21, 6),
  ('last_tran', '', 21, 7),
  ('last_deld', '', 21, 8),
  ('last_rpay', '', 21, 9),
  ('mtr_if_num', '', 21, 10),
  ('mtr_if_typ', '', 21, 11),
  ('enable_auto_split_LCMID', '', 21, 12),
  ('MeterReconcilation', '', 21, 13),
  ('use_tick_num_for_rec', '', 22, 1),
  ('terms_on_chg_ticket', '', 22, 2),
  ('standard_lp_item', '', 22, 3),
  ('lowest_fuel_id', '', 22, 4),
  ('highest_fuel_item', '', 22, 5),
  ('unleaded_gasohol_item', '', 22, 6),
  ('prem_gas_item', '', 22, 7),
  ('special_petro_items', '', 22, 8),
  ('display_remittance', '', 22, 9),
  ('printsalesjournalgrid', '', 22, 10),
  ('auto_receive', '', 22, 11),
  ('use_status_code', '', 22, 12),
  ('Use_Invoicefor_Ticket', '', 22, 13),
  ('lp_item1', '', 23, 1),
  ('lp_item2', '', 23, 2),
  ('lp_item3', '', 23, 3),
  ('lp_item4', '', 23, 4),
  ('lp_item5', '', 23, 5),
  ('lp_item6', '', 23, 6),
  ('lp_item7', '', 23, 7),
  ('lp_item8', '', 23, 8),
  ('lp_item9', '', 23, 9),
  ('lp_item10', '', 23, 10),
  ('lp_item11', '', 23, 11),
  ('lp_item12', '', 23, 12),
  ('special_petro_item1', '', 24, 1),
  ('special_petro_item2', '', 24, 2),
  ('special_petro_item3', '', 24, 3),
  ('special_petro_item4', '', 24, 4),
  ('special_petro_item5', '', 24, 5),
  ('special_petro_item6', '', 24, 6),
  ('special_petro_item7', '', 24, 7),
  ('special_petro_item8', '', 24, 8),
  ('special_petro_item9', '', 24, 9),
  ('special_petro_item10', '', 24, 10),
  ('special_petro_item11', '', 24, 11),
  ('special_petro_item12', '', 24, 12),
  ('loc_no', '', 25, 1),
  ('allow_multiple_drivers', '', 25, 2),
  ('loc_name', '', 25, 3),
  ('gauge_bulk', '', 25, 4),
  ('bulk_loc', '', 25, 5),
  ('coop_name', '', 25, 6),
  ('coop_adr1', '', 25, 7),
  ('coop_adr2', '', 25, 8),
  ('show_LC_progress', '', 25, 9),
  ('backup_interval', '', 25, 10),
  ('system_type', '', 25, 11),
  ('Print_Extra_LC_Character', '', 25, 12),
  ('consolodation_switch', '', 26, 1),
  ('minor_code', '', 26, 2),
  ('cons_all_or_drivers', '', 26, 3),
  ('use_consol_imp_exp', '', 26, 4),
  ('pyrotransconnection', '', 26, 5),
  ('pyrotranspwd', '', 26, 6),
  ('remotesenddir', '', 26, 7),
  ('localsenddir', '', 26, 8),
  ('remoterecdir', '', 26, 9),
  ('localrecdir', '', 26, 10),
  ('coopname_in_ex', '', 27, 1),
  ('state_in_ex', '', 27, 2),
  ('state_in_ex_only', '', 27, 3),
  ('coopname_in_ex_used', '', 27, 4),
  ('cust_num_limit', '', 27, 5),
  ('greater_less_limit', '', 27, 6),
  ('show_all_or_posted', '', 27, 7),
  ('use_item_or_gl', '', 27, 8),
  ('use_other_invoice_type', '', 27, 9),
  ('print_credit_message', '', 27, 10),
  ('set_recent_range', '', 27, 11),
  ('ShowShortCutKey', '', 27, 12),
  ('auto_resend_save', '', 28, 1),
  ('use_drive_mapping', '', 28, 2),
  ('dm_user_name', '', 28, 3),
  ('dm_user_pwd', '', 28, 4),
  ('dm_drive_letter', '', 28, 5),
  ('dm_server_ip', '', 28, 6),
  ('dm_directory', '', 28, 7),
  ('dm_eDocs', '', 28, 8),
  ('use_vpn', '', 28, 9),
  ('vpn_name', '', 28, 10),
  ('vpn_user_name', '', 28, 11),
  ('vpn_user_pwd', '', 28, 12),
  ('DevXpress Reports', '', 29, 1),
  ('Printer Name', '', 29, 2),
  ('No_of_Copies_Invoice', '', 29, 3),
  ('No_of_Copies_Payment', '', 29, 4),
  ('No_of_Copies_VI', '', 29, 5),
  ('No_of_Copies_LPHosing', '', 29, 6),
  ('No_of_Copies_LPTransfer', '', 29, 7),
  ('No_of_Copies_Transfers', '', 29, 8),
  ('No_of_Copies_BOL', '', 29, 9),
  ('No_of_Copies_SJ', '', 29, 10)
ON DUPLICATE KEY UPDATE intPageNumber = VALUES(intPageNumber), intSortOrder = VALUES(intSortOrder);
UPDATE tblMstConfig SET chrParamDesc = chrID WHERE chrID IN ('Terms Message', 'ticket_message') AND chrParamDesc IS NULL;

DELIMITER //

-- The ticket message (ChangeTicketMessage) and the terms message (Ticket Controls, terms page).
CREATE OR REPLACE PROCEDURE GetTicketMessage()
BEGIN
  SELECT intID, chrID, chrParamDesc, vchrParamValue, chrParamType, intDisplaySize, intSortOrder,
         intPageNumber, chrValidationCode, chrShowValidation
  FROM tblMstConfig WHERE intPageNumber = 10 ORDER BY intSortOrder;
END //

CREATE OR REPLACE PROCEDURE UpdateTicketMessage(IN chrID CHAR(25), IN vchrParamValue VARCHAR(400))
BEGIN
  UPDATE tblMstConfig c SET c.vchrParamValue = vchrParamValue WHERE c.chrID = chrID;
END //

CREATE OR REPLACE PROCEDURE GetLaptopTermsMessage()
BEGIN
  SELECT intID, chrID, chrParamDesc, vchrParamValue, chrParamType, intDisplaySize, intSortOrder,
         intPageNumber, chrValidationCode, chrShowValidation
  FROM tblMstConfig WHERE intPageNumber = 9 ORDER BY intSortOrder;
END //

CREATE OR REPLACE PROCEDURE UpdateTermsMessage(IN chrID CHAR(30), IN vchrParamValue VARCHAR(480))
BEGIN
  UPDATE tblMstConfig c SET c.vchrParamValue = vchrParamValue WHERE c.chrID = chrID;
END //

-- One setting's value (every Ticket/System Controls page, Import/Export Configuration).
CREATE OR REPLACE PROCEDURE UpdateConfigurationData(IN chrID CHAR(25), IN chrParamValue CHAR(75))
BEGIN
  UPDATE tblMstConfig c SET c.chrParamValue = chrParamValue WHERE c.chrID = chrID;
END //

-- The settings of one page, in the page's order.
CREATE OR REPLACE PROCEDURE GetConfigPage(IN intPage INT)
BEGIN
  SELECT intID, chrID, chrParamDesc, chrParamValue, chrParamType, intDisplaySize, intSortOrder,
         intPageNumber, chrValidationCode, chrShowValidation
  FROM tblMstConfig WHERE intPageNumber = intPage ORDER BY intSortOrder;
END //

CREATE OR REPLACE PROCEDURE GetLaptopSetupPageOne() BEGIN CALL GetConfigPage(1); END //
CREATE OR REPLACE PROCEDURE GetLaptopSetupPageTwo() BEGIN CALL GetConfigPage(2); END //
CREATE OR REPLACE PROCEDURE GetLaptopSetupPageThree() BEGIN CALL GetConfigPage(3); END //
CREATE OR REPLACE PROCEDURE GetLaptopSetupPageFour() BEGIN CALL GetConfigPage(4); END //
CREATE OR REPLACE PROCEDURE GetLaptopSetupPageFive() BEGIN CALL GetConfigPage(5); END //
CREATE OR REPLACE PROCEDURE GetLaptopSetupPageSix() BEGIN CALL GetConfigPage(6); END //
CREATE OR REPLACE PROCEDURE GetPriceLevel() BEGIN CALL GetConfigPage(7); END //
CREATE OR REPLACE PROCEDURE GetPrepaidFuelItems() BEGIN CALL GetConfigPage(8); END //
CREATE OR REPLACE PROCEDURE GetSystemSetupPageOne() BEGIN CALL GetConfigPage(21); END //
CREATE OR REPLACE PROCEDURE GetSystemSetupPageTwo() BEGIN CALL GetConfigPage(22); END //
CREATE OR REPLACE PROCEDURE GetSystemLPItems() BEGIN CALL GetConfigPage(23); END //
CREATE OR REPLACE PROCEDURE GetSystemSplPetro() BEGIN CALL GetConfigPage(24); END //
CREATE OR REPLACE PROCEDURE GetSystemSetupPageFive() BEGIN CALL GetConfigPage(25); END //
CREATE OR REPLACE PROCEDURE GetSystemSetupPageSix() BEGIN CALL GetConfigPage(26); END //
CREATE OR REPLACE PROCEDURE GetSystemSetupPageSeven() BEGIN CALL GetConfigPage(27); END //
CREATE OR REPLACE PROCEDURE GetSystemSetupPageEight() BEGIN CALL GetConfigPage(28); END //
CREATE OR REPLACE PROCEDURE GetSystemSetupPageNine() BEGIN CALL GetConfigPage(29); END //

-- The display codes of the price level, prepaid fuel and terms pages: the page's settings
-- shown for the given code (the callers read no result).
CREATE OR REPLACE PROCEDURE GetPriceLevelDisplayCode(IN chrParamValue CHAR(2))
BEGIN
  SELECT c.chrID, c.chrParamValue FROM tblMstConfig c
  WHERE c.intPageNumber = 7 AND c.chrShowValidation = chrParamValue;
END //

CREATE OR REPLACE PROCEDURE GetPrepaidFuelDisplayCode(IN chrParamValue CHAR(2))
BEGIN
  SELECT c.chrID, c.chrParamValue FROM tblMstConfig c
  WHERE c.intPageNumber = 8 AND c.chrShowValidation = chrParamValue;
END //

CREATE OR REPLACE PROCEDURE GetTermsDisplayCode(OUT chrParamValue CHAR(1))
BEGIN
  SELECT LEFT(c.chrShowValidation, 1) INTO chrParamValue FROM tblMstConfig c
  WHERE c.intPageNumber = 9 ORDER BY c.intSortOrder LIMIT 1;
END //

-- The posted prices of the driver's location.
CREATE OR REPLACE PROCEDURE GetProductPrices(IN chrLocNo CHAR(3))
BEGIN
  SELECT p.initm, i.indesc, p.postprice
  FROM tblMstItemPrice p LEFT JOIN tblMstItemMaster1 i ON i.initm = p.initm
  WHERE p.bp_no = chrLocNo ORDER BY p.initm;
END //

CREATE OR REPLACE PROCEDURE UpdateProductPrices(IN chrLocNo CHAR(3), IN chrItemNo CHAR(15),
    IN numPostedPrice DECIMAL(14,4))
BEGIN
  UPDATE tblMstItemPrice SET postprice = numPostedPrice WHERE bp_no = chrLocNo AND initm = chrItemNo;
END //

-- Favourite items.
CREATE OR REPLACE PROCEDURE GetFavoriteItemsEdit()
BEGIN
  SELECT intSortOrder, chrItemID, chrItemDesc FROM tblFavoriteItems ORDER BY intSortOrder, chrItemID;
END //

CREATE OR REPLACE PROCEDURE DeleteFavoriteItems()
BEGIN
  DELETE FROM tblFavoriteItems;
END //

CREATE OR REPLACE PROCEDURE UpdateFavoriteItems(IN chrItemID CHAR(15), IN chrItemDesc CHAR(30),
    IN intSortOrder INT)
BEGIN
  INSERT INTO tblFavoriteItems (chrItemID, chrItemDesc, intSortOrder) VALUES (chrItemID, chrItemDesc, intSortOrder)
  ON DUPLICATE KEY UPDATE chrItemDesc = VALUES(chrItemDesc), intSortOrder = VALUES(intSortOrder);
END //

-- Meter product codes.
CREATE OR REPLACE PROCEDURE GetMeterProductDetails(IN driverId CHAR(3))
BEGIN
  SELECT m.Inv_Item, m.meterno AS `Meter#`, m.Meter_Product_Code, i.indesc
  FROM tblMeterProductCode m LEFT JOIN tblMstItemMaster1 i ON i.initm = m.Inv_Item
  ORDER BY m.meterno, m.Inv_Item;
END //

CREATE OR REPLACE PROCEDURE UpdateItemDetails(IN Inv_Item CHAR(20), IN meterno INT,
    IN Meter_Product_Code CHAR(20))
BEGIN
  INSERT INTO tblMeterProductCode (Inv_Item, meterno, Meter_Product_Code) VALUES (Inv_Item, meterno, Meter_Product_Code)
  ON DUPLICATE KEY UPDATE Meter_Product_Code = VALUES(Meter_Product_Code);
END //

CREATE OR REPLACE PROCEDURE DeleteItemproductcode(IN Inv_Item CHAR(20), IN meterno INT)
BEGIN
  DELETE FROM tblMeterProductCode WHERE tblMeterProductCode.Inv_Item = Inv_Item AND tblMeterProductCode.meterno = meterno;
END //

-- Substitute items: an item (chrSubstituteItem) and the items it may be sold for (chrSaleItem).
CREATE OR REPLACE PROCEDURE GetSubstituteItems(IN chrDriverID CHAR(3))
BEGIN
  SELECT DISTINCT s.chrSubstituteItem AS item_no, i.indesc
  FROM tblSubstituteItems s LEFT JOIN tblMstItemMaster1 i ON i.initm = s.chrSubstituteItem
  ORDER BY s.chrSubstituteItem;
END //

CREATE OR REPLACE PROCEDURE GetSubstituteSaleItems(IN chrSubstituteItem CHAR(15), IN chrDriverID CHAR(3))
BEGIN
  SELECT s.chrSaleItem AS item_no, i.indesc
  FROM tblSubstituteItems s LEFT JOIN tblMstItemMaster1 i ON i.initm = s.chrSaleItem
  WHERE s.chrSubstituteItem = chrSubstituteItem AND s.chrSaleItem <> ''
  ORDER BY s.chrSaleItem;
END //

CREATE OR REPLACE PROCEDURE InsertInitialSubstituteItem(IN chrInitialItem CHAR(15))
BEGIN
  INSERT IGNORE INTO tblSubstituteItems (chrSubstituteItem, chrSaleItem) VALUES (chrInitialItem, '');
END //

CREATE OR REPLACE PROCEDURE InsertSubstituteItem(IN chrSubstituteItem CHAR(15), IN chrSaleItem CHAR(15))
BEGIN
  INSERT IGNORE INTO tblSubstituteItems (chrSubstituteItem, chrSaleItem) VALUES (chrSubstituteItem, chrSaleItem);
END //

CREATE OR REPLACE PROCEDURE DeleteSubstituteItem(IN chrSubstituteItem CHAR(15))
BEGIN
  DELETE FROM tblSubstituteItems WHERE tblSubstituteItems.chrSubstituteItem = chrSubstituteItem;
END //

CREATE OR REPLACE PROCEDURE DeleteSubstituteSaleItem(IN chrSaleItem CHAR(15), IN chrSubstituteItem CHAR(15))
BEGIN
  DELETE FROM tblSubstituteItems
  WHERE tblSubstituteItems.chrSaleItem = chrSaleItem AND tblSubstituteItems.chrSubstituteItem = chrSubstituteItem;
END //

CREATE OR REPLACE PROCEDURE CheckSubstituteItemSelect(IN chrSubstituteItem CHAR(15), IN chrSaleItem CHAR(15),
    OUT intRecordCount CHAR(13))
BEGIN
  SELECT COUNT(*) INTO intRecordCount FROM tblSubstituteItems s
  WHERE s.chrSubstituteItem = chrSubstituteItem AND s.chrSaleItem = chrSaleItem;
END //

-- The items sold in place of an item on a billing date (end of day).
CREATE OR REPLACE PROCEDURE GetSubstituteXRef(IN dtBillingDate DATETIME, IN chrItemID CHAR(15))
BEGIN
  SELECT x.chrSoldItem, x.chrSubstituteItem FROM tblDrvItemCrossReference x
  WHERE DATE(x.dtBillingDate) = DATE(dtBillingDate) AND x.chrSubstituteItem = chrItemID
  ORDER BY x.intKey;
END //

DELIMITER ;
