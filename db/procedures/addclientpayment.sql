DELIMITER //
CREATE PROCEDURE addclientpayment(IN pamountpaid DECIMAL(16,2), IN pdatepaid DATETIME, IN pamountdue DECIMAL(16,2), IN puserid INT, IN pinvoiceid INT,
  IN pchequeNumber VARCHAR(50), IN pbankID INT, IN pNotes VARCHAR(500), IN pDrAccountID INT, IN pDrAccountItemID INT, IN pDrAccountType VARCHAR(50),
  IN pAccountName VARCHAR(200), IN pPrevDeposit DECIMAL(16,2), IN pDrAccountID_dep INT, IN pDrAccountItemID_dep INT, IN pDrAccountType_dep VARCHAR(50),
  IN pAccountName_dep VARCHAR(200), IN pCrAccountID INT, IN pCrAccountItemID INT, IN pCrAccountType VARCHAR(50), IN pCrAccountName VARCHAR(200),
  IN pCurrencyId INT, IN pDrCurrencyId INT, IN pCrExChangeRate DECIMAL(16,6), IN pDrExChangeRate DECIMAL(16,6))
BEGIN
  DECLARE vclientid INT DEFAULT 0;
  DECLARE vhouseid INT DEFAULT 0;
  SELECT clientid, houseid INTO vclientid, vhouseid FROM clientinvoices WHERE clientinvoiceid = pinvoiceid;
  INSERT INTO clientpayments (invoiceid, clientid, norrarixid, totalamount, amountpaid, paymentmode, number, notes, status, userid, DatePaid,
    bankID, CurrencyId, PrevDeposit, DrAccountID, DrAccountItemID, CrAccountID, CrAccountItemID)
  VALUES (pinvoiceid, vclientid, vhouseid, IFNULL(pamountdue, 0), pamountpaid, IF(IFNULL(pchequeNumber, '') = '', 'CASH', 'CHEQUE'), IFNULL(pchequeNumber, ''),
    IFNULL(pNotes, ''), IF(pamountpaid + IFNULL(pPrevDeposit, 0) >= IFNULL(pamountdue, 0), 'PAID', 'PART PAYMENT'), puserid, pdatepaid,
    IFNULL(pbankID, 0), IFNULL(pCurrencyId, 0), IFNULL(pPrevDeposit, 0), IFNULL(pDrAccountID, 0), IFNULL(pDrAccountItemID, 0), IFNULL(pCrAccountID, 0), IFNULL(pCrAccountItemID, 0));
  UPDATE clientpayments SET receiptnumber = CONCAT('RCT', LPAD(paymentid, 6, '0')), PaymentTransNo = paymentid
  WHERE paymentid = LAST_INSERT_ID();
  UPDATE clientinvoices SET totalamountpaid = totalamountpaid + pamountpaid + IFNULL(pPrevDeposit, 0) WHERE clientinvoiceid = pinvoiceid;
  IF IFNULL(pPrevDeposit, 0) > 0 THEN
    INSERT INTO clientcredits (clientid, houseid, invoiceid, credit) VALUES (vclientid, vhouseid, pinvoiceid, -pPrevDeposit);
  END IF;
END //
DELIMITER ;
