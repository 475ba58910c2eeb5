DELIMITER //
-- A client's receipt on a freight invoice, in the invoice's currency: the invoice's paid total grows by it and, unless it was
-- paid at origin (no account), it is posted as FRPAY-<id> (postTransaction): the freight cash or bank account it went into
-- debited, the Freight Liability credited, as the freight it settles is owed on to the line and the principal (paid out by
-- addLinefreightpayment and addPrincipalfreightpayment, which debit it). A Freight Local Assets account holds local money:
-- the screen shows the receipt there at the default freight currency's rate, and it is posted so.
CREATE PROCEDURE addfreightpaymentNew(IN pamountpaid DECIMAL(16,2), IN pdatepaid DATETIME, IN pamountdue DECIMAL(16,2), IN ppaymentmode VARCHAR(50), IN puserid INT, IN pinvoiceid INT,
  IN pchequeNumber VARCHAR(50), IN pBank VARCHAR(150), IN pbankID INT, IN pCurrencyid INT, IN pDrAccountID INT, IN pDrAccountItemID INT, IN pDrAccountType VARCHAR(50),
  IN pAccountName VARCHAR(200), IN pCurrency VARCHAR(10), OUT payid INT)
BEGIN
  DECLARE vDesc VARCHAR(500);
  DECLARE vRate DECIMAL(16,6) DEFAULT 1;
  IF pDrAccountType = 'Freight Local Assets' THEN
    SET vRate = (SELECT IFNULL(MAX(fc.exchangerate), 1) FROM freightsetup fs JOIN freightcurrencies fc ON fc.freightcurrencyid = fs.CurrencyID WHERE fs.DefaultCurrency = 1);
  END IF;
  INSERT INTO freightpayments (invoiceid, PaymentType, amountpaid, amountdue, datepaid, paymentmode, chequeNumber, Bank, bankid, CurrencyID, DrAccountID, DrAccountItemID,
    AccountName, userid)
  VALUES (pinvoiceid, 'RECEIPT', pamountpaid, pamountdue, pdatepaid, IFNULL(ppaymentmode, ''), IFNULL(pchequeNumber, ''), IFNULL(pBank, ''), pbankID, pCurrencyid,
    pDrAccountID, pDrAccountItemID, IFNULL(pAccountName, ''), puserid);
  SET payid = LAST_INSERT_ID();
  UPDATE freightpayments SET receiptnumber = CAST(payid AS CHAR) WHERE paymentid = payid;
  UPDATE freightinvoices SET totalamountpaid = totalamountpaid + pamountpaid,
    invoicestatus = IF(totalamountpaid >= invoiceamount, 'PAID', 'PART PAID')
  WHERE freightinvoiceid = pinvoiceid;
  SELECT CONCAT('Freight receipt ', IFNULL(c.clientname, ''), ' inv. ', fi.invoicenumber) INTO vDesc
  FROM freightinvoices fi LEFT JOIN clients c ON c.ClientId = fi.clientid WHERE fi.freightinvoiceid = pinvoiceid;
  IF IFNULL(pDrAccountID, 0) <> 0 OR IFNULL(pDrAccountItemID, 0) <> 0 THEN
    CALL postTransaction(CONCAT('FRPAY-', payid), ROUND(pamountpaid * vRate, 2), pdatepaid, vDesc, pDrAccountID, pDrAccountItemID, pbankID,
      (SELECT accountid FROM accounts WHERE subaccountType = 'Freight' AND accountName = 'Freight Liability' ORDER BY accountid LIMIT 1), 0, 0, pCurrencyid, puserid, '');
  END IF;
END //
DELIMITER ;
