DELIMITER //
-- One receipt covering several invoices; its number (pTransNo) is then given to each invoice payment.
CREATE PROCEDURE addclientpaymentMultiDrCrAccounts1(IN pamountpaid DECIMAL(16,2), IN pdatepaid DATETIME, IN pamountdue DECIMAL(16,2), IN puserid INT, IN pClientid INT,
  IN pchequeNumber VARCHAR(50), IN pbankID INT, IN pNotes VARCHAR(500), IN pDrAccountID INT, IN pDrAccountItemID INT, IN pDrAccountType VARCHAR(50),
  IN pAccountName VARCHAR(200), IN pCrAccountID INT, IN pCrAccountItemID INT, IN pCrAccountType VARCHAR(50), IN pCrAccountName VARCHAR(200), IN pCurrencyId INT,
  IN pDrCurrencyId INT, IN pCrExChangeRate DECIMAL(16,6), IN pDrExChangeRate DECIMAL(16,6), OUT pTransNo INT)
BEGIN
  INSERT INTO clientmultipayments (clientid, amountpaid, amountdue, datepaid, chequeNumber, bankID, notes, DrAccountID, DrAccountItemID, DrAccountType, DrAccountName,
    CrAccountID, CrAccountItemID, CrAccountType, CrAccountName, CurrencyId, DrCurrencyId, CrExChangeRate, DrExChangeRate, userid)
  VALUES (pClientid, pamountpaid, IFNULL(pamountdue, 0), pdatepaid, IFNULL(pchequeNumber, ''), IFNULL(pbankID, 0), IFNULL(pNotes, ''), IFNULL(pDrAccountID, 0),
    IFNULL(pDrAccountItemID, 0), IFNULL(pDrAccountType, ''), IFNULL(pAccountName, ''), IFNULL(pCrAccountID, 0), IFNULL(pCrAccountItemID, 0), IFNULL(pCrAccountType, ''),
    IFNULL(pCrAccountName, ''), IFNULL(pCurrencyId, 0), IFNULL(pDrCurrencyId, 0), IFNULL(pCrExChangeRate, 1), IFNULL(pDrExChangeRate, 1), puserid);
  SET pTransNo = LAST_INSERT_ID();
END //
DELIMITER ;
