DELIMITER //
-- Receive Payment on a transport invoice: the cash or bank account paid into is debited and the receivable credited in
-- transactions (postTransaction, RCPT-<paymentid>).
CREATE PROCEDURE addclientTransportPayment(IN pamountpaid DECIMAL(16,2), IN pdatepaid DATETIME, IN pamountdue DECIMAL(16,2), IN ppaymentmode VARCHAR(50), IN puserid INT, IN pinvoiceid INT,
  IN pchequeNumber VARCHAR(50), IN pbankID INT, IN pNotes VARCHAR(500), IN pDrAccountID INT, IN pDrAccountItemID INT, IN pDrAccountType VARCHAR(50), IN pAccountName VARCHAR(200),
  IN pCrAccountID INT, IN pCrAccountItemID INT, IN pCrAccountType VARCHAR(50), IN pCrAccountName VARCHAR(200))
BEGIN
  DECLARE vclientid INT DEFAULT 0;
  DECLARE vcur INT DEFAULT 0;
  DECLARE vno VARCHAR(50);
  DECLARE vpay INT;
  SELECT clientid, freightcurrencyid, invoicenumber INTO vclientid, vcur, vno FROM clientinvoices WHERE clientinvoiceid = pinvoiceid;
  INSERT INTO clientpayments (invoiceid, clientid, totalamount, amountpaid, paymentmode, number, notes, status, userid, DatePaid, bankID, CurrencyId,
    DrAccountID, DrAccountItemID, CrAccountID, CrAccountItemID)
  VALUES (pinvoiceid, vclientid, IFNULL(pamountdue, 0), pamountpaid, IF(IFNULL(pchequeNumber, '') = '', 'CASH', 'CHEQUE'), IFNULL(pchequeNumber, ''), IFNULL(pNotes, ''),
    IF(pamountpaid >= IFNULL(pamountdue, 0), 'PAID', 'PART PAYMENT'), puserid, pdatepaid, IFNULL(pbankID, 0), vcur, IFNULL(pDrAccountID, 0), IFNULL(pDrAccountItemID, 0),
    IFNULL(pCrAccountID, 0), IFNULL(pCrAccountItemID, 0));
  SET vpay = LAST_INSERT_ID();
  UPDATE clientpayments SET receiptnumber = CONCAT('RCT', LPAD(paymentid, 6, '0')), PaymentTransNo = paymentid WHERE paymentid = vpay;
  UPDATE clientinvoices SET totalamountpaid = totalamountpaid + pamountpaid WHERE clientinvoiceid = pinvoiceid;
  CALL postTransaction(CONCAT('RCPT-', vpay), pamountpaid, pdatepaid, CONCAT('RECEIPT ', vno), pDrAccountID, pDrAccountItemID, IFNULL(pbankID, 0), pCrAccountID,
    pCrAccountItemID, 0, vcur, puserid, '');
END //
DELIMITER ;
