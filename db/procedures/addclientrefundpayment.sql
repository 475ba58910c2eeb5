DELIMITER //
-- A refund of a client's deposit on a house: listed (clientrefundpayments), taken off the house's credit (a credit used up
-- leaves the list), and posted to the books (rule in postTransaction) as 'CREF-<refundid>': the customer deposit item the
-- client's deposits went into is debited, the cash or bank item paid from (picked on the screen) credited.
CREATE PROCEDURE addclientrefundpayment(IN pdatepaid DATETIME, IN pamountpaid DECIMAL(16,2), IN ppaymentmode VARCHAR(50), IN pclientid INT, IN puserid INT,
  IN pchequenumber VARCHAR(50), IN pcredit DECIMAL(16,2), IN phouseid INT, IN pbankid INT, IN pCrAccountID INT, IN pCrAccountItemID INT, IN pAccountName VARCHAR(200),
  IN pCrAccountType VARCHAR(50), IN pCurrencyId INT)
BEGIN
  DECLARE vid, vDepAcc, vDepItem INT DEFAULT 0;
  INSERT INTO clientrefundpayments (clientid, houseid, amountpaid, paymentmode, chequenumber, bankid, CrAccountID, CrAccountItemID, AccountName, CrAccountType, CurrencyId, userid, datepaid)
  VALUES (pclientid, phouseid, pamountpaid, IF(IFNULL(ppaymentmode, '') <> '', ppaymentmode, IF(IFNULL(pchequenumber, '') = '', 'CASH', 'CHEQUE')), IFNULL(pchequenumber, ''),
    IFNULL(pbankid, 0), IFNULL(pCrAccountID, 0), IFNULL(pCrAccountItemID, 0), IFNULL(pAccountName, ''), IFNULL(pCrAccountType, ''), IFNULL(pCurrencyId, 0), puserid, pdatepaid);
  SET vid = LAST_INSERT_ID();
  UPDATE clientcredits SET credit = credit - pamountpaid WHERE clientid = pclientid AND houseid = phouseid;
  DELETE FROM clientcredits WHERE clientid = pclientid AND houseid = phouseid AND credit = 0;
  SELECT CrAccountID, CrAccountItemID INTO vDepAcc, vDepItem FROM clientcreditpayments
    WHERE clientid = pclientid ORDER BY norrarixid = phouseid DESC, creditpaymentid DESC LIMIT 1;
  CALL postTransaction(CONCAT('CREF-', vid), pamountpaid, pdatepaid,
    CONCAT('CLIENT REFUND ', IFNULL((SELECT clientname FROM clients WHERE ClientId = pclientid), ''), ' ', IFNULL((SELECT HouseBillOfLading FROM norrarix WHERE norrarixid = phouseid), '')),
    vDepAcc, vDepItem, 0, pCrAccountID, pCrAccountItemID, IFNULL(pbankid, 0), pCurrencyId, puserid, pchequenumber);
END //
DELIMITER ;
