DELIMITER //
-- The share of a multi-invoice receipt (pTransNo) paid on one invoice, with any withholding tax taken on it.
CREATE PROCEDURE addclientPaymentUpdateMultiInvoices1(IN pamountpaid DECIMAL(16,2), IN pdatepaid DATETIME, IN pamountdue DECIMAL(16,2), IN pTransNo INT, IN puserid INT,
  IN pinvoiceid INT, IN pCurrencyId INT, IN pWithholdingAmount DECIMAL(16,2), IN pExchangeRate DECIMAL(16,6), IN pNotes VARCHAR(500))
BEGIN
  DECLARE vclientid INT DEFAULT 0;
  DECLARE vhouseid INT DEFAULT 0;
  SELECT clientid, houseid INTO vclientid, vhouseid FROM clientinvoices WHERE clientinvoiceid = pinvoiceid;
  INSERT INTO clientpayments (invoiceid, clientid, norrarixid, totalamount, amountpaid, WithholdingTax, paymentmode, number, notes, status, userid, DatePaid, CurrencyId, PaymentTransNo)
  SELECT pinvoiceid, vclientid, vhouseid, IFNULL(pamountdue, 0), pamountpaid, IFNULL(pWithholdingAmount, 0), IF(m.chequeNumber = '', 'CASH', 'CHEQUE'), m.chequeNumber,
    IFNULL(pNotes, ''), IF(pamountpaid + IFNULL(pWithholdingAmount, 0) >= IFNULL(pamountdue, 0), 'PAID', 'PART PAYMENT'), puserid, pdatepaid, IFNULL(pCurrencyId, 0), pTransNo
  FROM (SELECT IFNULL((SELECT chequeNumber FROM clientmultipayments WHERE TransNo = pTransNo), '') chequeNumber) m;
  UPDATE clientpayments SET receiptnumber = CONCAT('RCT', LPAD(paymentid, 6, '0')) WHERE paymentid = LAST_INSERT_ID();
  UPDATE clientinvoices SET totalamountpaid = totalamountpaid + pamountpaid + IFNULL(pWithholdingAmount, 0), WHT = WHT + IFNULL(pWithholdingAmount, 0)
  WHERE clientinvoiceid = pinvoiceid;
END //
DELIMITER ;
