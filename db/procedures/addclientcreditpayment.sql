DELIMITER //
-- A client deposit on a house BL: it is listed (clientcreditpayments), adds to the credit the client holds on that house
-- (clientcredits keeps one row a client and house, its credit the balance left), and reaches the books (rule in
-- postTransaction) as 'CDEP-<id>': the cash or bank item paid into is debited, the customer deposit item credited.
CREATE PROCEDURE addclientcreditpayment(IN pdatepaid DATETIME, IN pamountpaid DECIMAL(16,2), IN puserid INT, IN pchequeNumber VARCHAR(50), IN pBankID INT, IN phouseID INT,
  IN pClientID INT, IN pDrAccountID INT, IN pDrAccountItemID INT, IN pDrAccountType VARCHAR(50), IN pAccountName VARCHAR(200), IN pCrAccountID INT,
  IN pCrAccountItemID INT, IN pCrAccountType VARCHAR(50), IN pCrAccountName VARCHAR(200), IN pCurrencyId INT)
BEGIN
  DECLARE vid INT;
  INSERT INTO clientcreditpayments (clientid, norrarixid, creditamount, creditdatepaid, creditpaymode, chequenumber, banktransid, DrAccountID, DrAccountItemID,
    CrAccountID, CrAccountItemID, CurrencyId, credituserid)
  VALUES (pClientID, IFNULL(phouseID, 0), pamountpaid, pdatepaid, IF(IFNULL(pchequeNumber, '') = '', 'CASH', 'CHEQUE'), IFNULL(pchequeNumber, ''), IFNULL(pBankID, 0),
    IFNULL(pDrAccountID, 0), IFNULL(pDrAccountItemID, 0), IFNULL(pCrAccountID, 0), IFNULL(pCrAccountItemID, 0), IFNULL(pCurrencyId, 0), puserid);
  SET vid = LAST_INSERT_ID();
  UPDATE clientcredits SET credit = credit + pamountpaid WHERE clientid = pClientID AND houseid = IFNULL(phouseID, 0);
  IF ROW_COUNT() = 0 THEN
    INSERT INTO clientcredits (clientid, houseid, NorraRixid, credit) VALUES (pClientID, IFNULL(phouseID, 0), IFNULL(phouseID, 0), pamountpaid);
  END IF;
  CALL postTransaction(CONCAT('CDEP-', vid), pamountpaid, pdatepaid,
    CONCAT('CLIENT DEPOSIT ', IFNULL((SELECT clientname FROM clients WHERE ClientId = pClientID), ''), ' ', IFNULL((SELECT HouseBillOfLading FROM norrarix WHERE norrarixid = phouseID), '')),
    pDrAccountID, pDrAccountItemID, IFNULL(pBankID, 0), pCrAccountID, pCrAccountItemID, 0, pCurrencyId, puserid, pchequeNumber);
END //
DELIMITER ;
