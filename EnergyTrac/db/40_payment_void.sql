-- ET2000TS: the procedures of Receive Payment on Account (the customer search's Customer screen,
-- the receipt and its printout) and of the invoice, delivery document and receipt voids.
USE ET2000TS;
DELIMITER //

-- The name, address, billing department and terms a receipt of payment is made out with.
CREATE OR REPLACE PROCEDURE GetCustomerNameForRecriptofpayment(IN chrCNumber CHAR(15))
BEGIN
  SELECT c.cust_id, TRIM(CONCAT_WS(' ', TRIM(c.fname), TRIM(c.lname))) AS CustomerName,
         IFNULL(c.addr1, '') AS addr1, IFNULL(c.addr2, '') AS addr2,
         CONCAT_WS(' ', TRIM(c.city), TRIM(c.state), TRIM(c.zip)) AS CityStZip,
         IFNULL(c.bldept, '') AS bldept, IFNULL(l.bpname, '') AS DeptName,
         IFNULL(c.terms, '') AS terms, IFNULL(t.chrDescription, '') AS TermsName
  FROM tblMstCustomer c
  LEFT JOIN tblMstLocation l ON l.bp_no = c.bldept
  LEFT JOIN tblMstTerms t ON t.chrTermsCode = c.terms
  WHERE c.cust_id = chrCNumber;
END //

-- One line of a receipt (the payment, or the discount allowed with it).
CREATE OR REPLACE PROCEDURE InsertReceiptDetail(IN chrTicketID CHAR(9), IN chrCustomerID CHAR(10),
    IN dtBillingDate DATETIME, IN decAmount DECIMAL(14,2), IN chrDescription CHAR(20), IN chrRecType CHAR(1),
    IN chrLocNo CHAR(3), IN chrPayType CHAR(1), IN bitTransmited BIT, IN bitVoid BIT, IN chrTermCode CHAR(2),
    IN chrAcct CHAR(5))
BEGIN
  INSERT INTO tblDrvReceipts (ticket_no, patr_no, sdate, amount, description, rec_type, loc_no, pay_type,
                              transmitd, void, term_code, acct)
  VALUES (chrTicketID, chrCustomerID, dtBillingDate, decAmount, chrDescription, chrRecType, chrLocNo, chrPayType,
          bitTransmited, bitVoid, chrTermCode, chrAcct);
END //

-- Keeps the receipt's print fields (time, payment type, check/card number, comment type) and
-- writes its print lines into tblReceiptPrintDetail.
CREATE OR REPLACE PROCEDURE UpdateReceiptPrintDetail(IN chrTicketNo CHAR(15), IN chrCoopName CHAR(35),
    IN chrCoopAddr1 CHAR(35), IN chrCoopAddr2 CHAR(35), IN dtBillingDate DATETIME, IN chrBillingTime CHAR(5),
    IN chrDriver CHAR(40), IN chrPayType CHAR(20), IN chrCheckCardNo CHAR(40), IN chrCustomerID CHAR(10),
    IN chrDriverID CHAR(3), IN chrCommentType CHAR(3))
BEGIN
  DECLARE vName CHAR(50); DECLARE vAddr CHAR(35); DECLARE vCity CHAR(40); DECLARE vComment VARCHAR(240);
  UPDATE tblDrvReceipts SET btime = chrBillingTime, chrPayTypeDesc = chrPayType,
         chrCheckCardNo = chrCheckCardNo, chrCommentType = chrCommentType
  WHERE ticket_no = chrTicketNo;
  SELECT TRIM(CONCAT_WS(' ', TRIM(c.fname), TRIM(c.lname))), IFNULL(c.addr1, ''),
         CONCAT_WS(' ', TRIM(c.city), TRIM(c.state), TRIM(c.zip))
    INTO vName, vAddr, vCity FROM tblMstCustomer c WHERE c.cust_id = chrCustomerID;
  SELECT IFNULL(MAX(k.chrComment), '') INTO vComment FROM tblDrvTicketComments k
   WHERE k.ticket_no = chrTicketNo AND k.chrCommentType = chrCommentType;
  DELETE FROM tblReceiptPrintDetail;
  INSERT INTO tblReceiptPrintDetail (TicketID, BillingDate, BillingTime, CoopName, CoopAddr1, CoopAddr2, Driver,
         CustomerName, CustomerAddr1, CustomerCityStZip, DetailLine, TicketComment)
  SELECT chrTicketNo, dtBillingDate, chrBillingTime, chrCoopName, chrCoopAddr1, chrCoopAddr2, chrDriver,
         vName, vAddr, vCity, d.line, vComment
  FROM (SELECT 0 AS n, 0 AS k, CONCAT('RECEIPT OF PAYMENT  #', TRIM(chrTicketNo)) AS line
        UNION ALL SELECT 1, 0, CONCAT('Payment type: ', TRIM(chrPayType), IF(TRIM(chrCheckCardNo) = '', '', CONCAT('  # ', TRIM(chrCheckCardNo))))
        UNION ALL SELECT 2, r.intKey, CONCAT(RPAD(TRIM(r.description), 20, ' '), ' ', LPAD(FORMAT(r.amount, 2), 12, ' '))
                  FROM tblDrvReceipts r WHERE r.ticket_no = chrTicketNo
        UNION ALL SELECT 3, 0, CONCAT(RPAD('Total', 20, ' '), ' ', LPAD(FORMAT(IFNULL(SUM(r.amount), 0), 2), 12, ' '))
                  FROM tblDrvReceipts r WHERE r.ticket_no = chrTicketNo) d
  ORDER BY d.n, d.k;
END //

-- The print lines UpdateReceiptPrintDetail wrote last.
CREATE OR REPLACE PROCEDURE GetReceiptPrintDetail()
BEGIN
  SELECT TicketID, BillingDate, BillingTime, CoopName, CoopAddr1, CoopAddr2, Driver, CustomerName,
         CustomerAddr1, CustomerCityStZip, DetailLine, TicketComment
  FROM tblReceiptPrintDetail ORDER BY intKey;
END //

-- The receipt as ReceivePaymentReport prints it: the company and driver passed in, the customer,
-- the department and terms the payment goes to, the amount, the discount allowed and their total.
-- The report reads the amount as ` AMOUNT` (a leading space): MariaDB drops it from an alias but
-- keeps it in a table's column, so the rows are put in a work table and read from there.
CREATE OR REPLACE PROCEDURE GETReceiptPrintDetailXR(IN chrTicketNo CHAR(9), IN chrCoopName CHAR(35),
    IN chrCoopAddr1 CHAR(35), IN chrCoopAddr2 CHAR(35), IN dtBillingDate DATETIME, IN chrBillingTime CHAR(5),
    IN chrDriver CHAR(40), IN chrPayType CHAR(1), IN chrCheckCardNo CHAR(40), IN chrCustomerID CHAR(10),
    IN chrDriverID CHAR(3), IN chrCommentType CHAR(3))
BEGIN
  DROP TEMPORARY TABLE IF EXISTS tmpReceiptPrintXR;
  CREATE TEMPORARY TABLE tmpReceiptPrintXR AS
  SELECT p.intKey, p.ticket_no AS TicketID, dtBillingDate AS BillingDate, chrBillingTime AS BillingTime,
         chrCoopName AS CoopName, chrCoopAddr1 AS CoopAddr1, chrCoopAddr2 AS CoopAddr2, chrDriver AS Driver,
         TRIM(CONCAT_WS(' ', TRIM(c.fname), TRIM(c.lname))) AS CustomerName,
         IFNULL(c.addr1, '') AS CustomerAddr1, IFNULL(c.addr2, '') AS CustomerAddr2,
         CONCAT_WS(' ', TRIM(c.city), TRIM(c.state), TRIM(c.zip)) AS CustomerCityStZip,
         '' AS DetailLine,
         IFNULL((SELECT k.chrComment FROM tblDrvTicketComments k WHERE k.ticket_no = p.ticket_no
                 AND k.chrCommentType = chrCommentType LIMIT 1), '') AS TicketComment,
         IFNULL(p.chrPayTypeDesc, '') AS payType, IFNULL(p.chrCheckCardNo, '') AS CardType,
         p.loc_no AS DEPT, IFNULL(l.bpname, '') AS `DEPARTMENT NAME'`,
         p.term_code AS TERMS, IFNULL(t.chrDescription, '') AS `TERMS DESCRIPTION`,
         FORMAT(p.amount, 2) AS AMOUNT,
         FORMAT(IFNULL((SELECT SUM(d.amount) FROM tblDrvReceipts d WHERE d.ticket_no = p.ticket_no AND d.rec_type = 'D'), 0), 2) AS DisCount,
         FORMAT(IFNULL((SELECT SUM(d.amount) FROM tblDrvReceipts d WHERE d.ticket_no = p.ticket_no), 0), 2) AS `TOTAL AMOUNT`
  FROM tblDrvReceipts p
  LEFT JOIN tblMstCustomer c ON c.cust_id = p.patr_no
  LEFT JOIN tblMstLocation l ON l.bp_no = p.loc_no
  LEFT JOIN tblMstTerms t ON t.chrTermsCode = p.term_code
  WHERE p.ticket_no = chrTicketNo AND p.rec_type = 'P';
  ALTER TABLE tmpReceiptPrintXR CHANGE AMOUNT ` AMOUNT` VARCHAR(20);
  SELECT TicketID, BillingDate, BillingTime, CoopName, CoopAddr1, CoopAddr2, Driver, CustomerName, CustomerAddr1,
         CustomerAddr2, CustomerCityStZip, DetailLine, TicketComment, payType, CardType, DEPT, `DEPARTMENT NAME'`,
         TERMS, `TERMS DESCRIPTION`, ` AMOUNT`, DisCount, `TOTAL AMOUNT`
  FROM tmpReceiptPrintXR ORDER BY intKey;
  DROP TEMPORARY TABLE tmpReceiptPrintXR;
END //

-- Invoices not voided nor sent to the office yet.
CREATE OR REPLACE PROCEDURE GetVoidInvoiceList()
BEGIN
  SELECT d.ticket_no, MIN(d.sdate) AS sdate,
         CONCAT_WS(' ', TRIM(d.ticket_no), TRIM(CONCAT_WS(' ', TRIM(MAX(c.fname)), TRIM(MAX(c.lname)))),
                   DATE_FORMAT(MIN(d.sdate), '%m/%d/%Y')) AS TicketDesc,
         d.ticket_no AS `Display-Ticket #`,
         CONCAT_WS(' ', TRIM(CONCAT_WS(' ', TRIM(MAX(c.fname)), TRIM(MAX(c.lname)))),
                   DATE_FORMAT(MIN(d.sdate), '%m/%d/%Y')) AS `Display-TicketDesc`
  FROM tblDrvBillingDetail d LEFT JOIN tblMstCustomer c ON c.cust_id = d.patr_no
  WHERE d.void = 0 AND d.transmitd = 0
  GROUP BY d.ticket_no ORDER BY d.ticket_no;
END //

-- An invoice marked void: its header, lines, sales taxes and discounts.
CREATE OR REPLACE PROCEDURE UpdateVoidedInvoices(IN chrTicketID CHAR(9))
BEGIN
  UPDATE tblDrvBillingHeader SET void = 1 WHERE ticket_no = chrTicketID;
  UPDATE tblDrvBillingDetail SET void = 1 WHERE ticket_no = chrTicketID;
  UPDATE tblDrvSalesTax SET void = 1 WHERE ticket_no = chrTicketID;
  UPDATE tblDrvSalesDiscount SET void = 1 WHERE ticket_no = chrTicketID;
END //

-- Delivery documents not voided nor sent to the office yet.
CREATE OR REPLACE PROCEDURE GetVoidDeliveryDocumentList()
BEGIN
  SELECT h.ticket_no, MIN(h.sdate) AS bdate,
         CONCAT_WS(' ', TRIM(h.ticket_no), TRIM(CONCAT_WS(' ', TRIM(MAX(c.fname)), TRIM(MAX(c.lname)))),
                   DATE_FORMAT(MIN(h.sdate), '%m/%d/%Y')) AS TicketDesc,
         h.ticket_no AS `Display-Ticket #`,
         CONCAT_WS(' ', TRIM(CONCAT_WS(' ', TRIM(MAX(c.fname)), TRIM(MAX(c.lname)))),
                   DATE_FORMAT(MIN(h.sdate), '%m/%d/%Y')) AS `Display-TicketDesc`
  FROM tblDrvDelDocHeader h LEFT JOIN tblMstCustomer c ON c.cust_id = h.patr_no
  WHERE h.void = 0 AND h.transmitd = 0
  GROUP BY h.ticket_no ORDER BY h.ticket_no;
END //

-- A delivery document marked void: its header, lines and taxes.
CREATE OR REPLACE PROCEDURE UpdateVoidedDeliveryDocuments(IN chrTicketID CHAR(9))
BEGIN
  UPDATE tblDrvDelDocHeader SET void = 1 WHERE ticket_no = chrTicketID;
  UPDATE tblDrvDelDocDetail SET void = 1 WHERE ticket_no = chrTicketID;
  UPDATE tblDrvDelDocTaxes SET void = 1 WHERE ticket_no = chrTicketID;
END //

-- Receipts of payment not voided nor sent to the office yet.
CREATE OR REPLACE PROCEDURE GetVoidReceiptsList()
BEGIN
  SELECT r.ticket_no, MIN(r.sdate) AS sdate,
         CONCAT_WS(' ', TRIM(r.ticket_no), TRIM(CONCAT_WS(' ', TRIM(MAX(c.fname)), TRIM(MAX(c.lname)))),
                   FORMAT(SUM(r.amount), 2), DATE_FORMAT(MIN(r.sdate), '%m/%d/%Y')) AS TicketDesc,
         r.ticket_no AS `Display-Ticket #`,
         CONCAT_WS(' ', TRIM(CONCAT_WS(' ', TRIM(MAX(c.fname)), TRIM(MAX(c.lname)))),
                   FORMAT(SUM(r.amount), 2), DATE_FORMAT(MIN(r.sdate), '%m/%d/%Y')) AS `Display-TicketDesc`
  FROM tblDrvReceipts r LEFT JOIN tblMstCustomer c ON c.cust_id = r.patr_no
  WHERE r.void = 0 AND r.transmitd = 0
  GROUP BY r.ticket_no ORDER BY r.ticket_no;
END //

-- A receipt of payment marked void, every line of it.
CREATE OR REPLACE PROCEDURE UpdateVoidedReceipts(IN chrTicketID CHAR(9))
BEGIN
  UPDATE tblDrvReceipts SET void = 1 WHERE ticket_no = chrTicketID;
END //

DELIMITER ;
