DELIMITER //
CREATE PROCEDURE addclientpayment(IN pamountpaid DECIMAL(16,2), IN pdatepaid DATETIME, IN pamountdue DECIMAL(16,2), IN puserid INT, IN pinvoiceid INT,
  IN pchequeNumber VARCHAR(50), IN pbankID INT, IN pNotes VARCHAR(500), IN pDrAccountID INT, IN pDrAccountItemID INT, IN pDrAccountType VARCHAR(50),
  IN pAccountName VARCHAR(200), IN pPrevDeposit DECIMAL(16,2), IN pDrAccountID_dep INT, IN pDrAccountItemID_dep INT, IN pDrAccountType_dep VARCHAR(50),
  IN pAccountName_dep VARCHAR(200), IN pCrAccountID INT, IN pCrAccountItemID INT, IN pCrAccountType VARCHAR(50), IN pCrAccountName VARCHAR(200),
  IN pCurrencyId INT, IN pDrCurrencyId INT, IN pCrExChangeRate DECIMAL(16,6), IN pDrExChangeRate DECIMAL(16,6))
BEGIN
  DECLARE vclientid INT DEFAULT 0;
  DECLARE vhouseid INT DEFAULT 0;
  DECLARE vpaymentid INT;
  DECLARE vArAcc, vArItem, vDepAcc, vDepItem INT DEFAULT 0;
  DECLARE vDesc VARCHAR(300) DEFAULT '';
  DECLARE vDue DECIMAL(16,2) DEFAULT 0;
  SELECT clientid, houseid, DrAccountID, DrAccountItemID, CONCAT(invoicenumber, ' ', IFNULL((SELECT clientname FROM clients WHERE ClientId = clientinvoices.clientid), ''))
    INTO vclientid, vhouseid, vArAcc, vArItem, vDesc FROM clientinvoices WHERE clientinvoiceid = pinvoiceid;
  -- A deposit pays no more of the invoice than is left due after the money received.
  SELECT GREATEST(invoiceamount - discountamount - totalamountpaid - pamountpaid, 0) INTO vDue FROM clientinvoices WHERE clientinvoiceid = pinvoiceid;
  SET pPrevDeposit = LEAST(IFNULL(pPrevDeposit, 0), vDue);
  INSERT INTO clientpayments (invoiceid, clientid, norrarixid, totalamount, amountpaid, paymentmode, number, notes, status, userid, DatePaid,
    bankID, CurrencyId, PrevDeposit, DrAccountID, DrAccountItemID, CrAccountID, CrAccountItemID)
  VALUES (pinvoiceid, vclientid, vhouseid, IFNULL(pamountdue, 0), pamountpaid, IF(IFNULL(pchequeNumber, '') = '', 'CASH', 'CHEQUE'), IFNULL(pchequeNumber, ''),
    IFNULL(pNotes, ''), IF(pamountpaid + IFNULL(pPrevDeposit, 0) >= IFNULL(pamountdue, 0), 'PAID', 'PART PAYMENT'), puserid, pdatepaid,
    IFNULL(pbankID, 0), IFNULL(pCurrencyId, 0), IFNULL(pPrevDeposit, 0), IFNULL(pDrAccountID, 0), IFNULL(pDrAccountItemID, 0), IFNULL(pCrAccountID, 0), IFNULL(pCrAccountItemID, 0));
  SET vpaymentid = LAST_INSERT_ID();
  UPDATE clientpayments SET receiptnumber = CONCAT('RCT', LPAD(paymentid, 6, '0')), PaymentTransNo = paymentid
  WHERE paymentid = vpaymentid;
  -- The receipt reaches the books (rule in postTransaction) as 'RCPT-<paymentid>': the cash or bank item paid into is
  -- debited and the receivable credited, the one picked on the screen or else the one the invoice raised. A deposit used
  -- (pPrevDeposit) debits the customer deposit item, the one picked or else the one the client's deposits were taken into.
  IF IFNULL(pCrAccountItemID, 0) > 0 OR IFNULL(pCrAccountID, 0) > 0 THEN
    SET vArAcc = pCrAccountID, vArItem = pCrAccountItemID;
  END IF;
  CALL postTransaction(CONCAT('RCPT-', vpaymentid), pamountpaid, pdatepaid, CONCAT('RECEIPT ', vDesc), pDrAccountID, pDrAccountItemID, IFNULL(pbankID, 0),
    vArAcc, vArItem, 0, pCurrencyId, puserid, pchequeNumber);
  SET vDepAcc = IFNULL(pDrAccountID_dep, 0), vDepItem = IFNULL(pDrAccountItemID_dep, 0);
  IF vDepAcc = 0 AND vDepItem = 0 THEN
    SELECT CrAccountID, CrAccountItemID INTO vDepAcc, vDepItem FROM clientcreditpayments WHERE clientid = vclientid ORDER BY creditpaymentid DESC LIMIT 1;
  END IF;
  CALL postTransaction(CONCAT('RCPT-', vpaymentid), IFNULL(pPrevDeposit, 0), pdatepaid, CONCAT('DEPOSIT APPLIED ', vDesc), vDepAcc, vDepItem, 0,
    vArAcc, vArItem, 0, pCurrencyId, puserid, '');
  UPDATE clientinvoices SET totalamountpaid = totalamountpaid + pamountpaid + IFNULL(pPrevDeposit, 0) WHERE clientinvoiceid = pinvoiceid;
  -- The deposit used comes off the credit the client holds on the invoice's house (clientcredits, see addclientcreditpayment).
  IF IFNULL(pPrevDeposit, 0) > 0 THEN
    UPDATE clientcredits SET credit = credit - pPrevDeposit WHERE clientid = vclientid AND houseid = vhouseid;
    DELETE FROM clientcredits WHERE clientid = vclientid AND houseid = vhouseid AND credit = 0;
  END IF;
END //
DELIMITER ;
