DELIMITER //
-- Other (non-freight) income received from a client: listed (otherincome) and posted to the books (rule in postTransaction)
-- as 'OINC-<incomeid>': the account item the money is paid into (picked on the screen) is debited, and an income item of
-- the same currency credited: the one named as the income type, else one of an account named Other Income, else the
-- first income item of that currency.
CREATE PROCEDURE addotherincome(IN potherincomeamount DECIMAL(16,2), IN pdatepaid DATE, IN pcontainerNo VARCHAR(50), IN pReferenceNo VARCHAR(50), IN puserid INT, IN pClientName VARCHAR(200), IN pClientID INT, IN pincomeTypeID INT, IN pincomeType VARCHAR(100), IN potherincomedescription VARCHAR(500), IN pchequeNumber VARCHAR(50), IN pbankID INT, IN pInvoice TINYINT(1), IN pDrAccountID INT, IN pDrAccountItemID INT, IN pDrAccountType VARCHAR(50), IN pAccountName VARCHAR(150))
BEGIN
  DECLARE vid, vCur, vCrAcc, vCrItem INT DEFAULT 0;
  INSERT INTO otherincome (otherincomedate, otherincomeamount, containerNo, ReferenceNo, userid, clientname, clientid, incomeTypeID, incomeType, otherincomedescription,
    chequeNumber, bankID, Invoice, paymode, DrAccountID, DrAccountItemID)
  VALUES (IFNULL(pdatepaid, CURDATE()), potherincomeamount, IFNULL(pcontainerNo, ''), IFNULL(pReferenceNo, ''), puserid, IFNULL(pClientName, ''), pClientID, pincomeTypeID,
    IFNULL(pincomeType, ''), IFNULL(potherincomedescription, ''), IFNULL(pchequeNumber, ''), pbankID, pInvoice,
    IF(IFNULL(pchequeNumber, '') <> '', 'Cheque', 'Cash'), pDrAccountID, pDrAccountItemID);
  SET vid = LAST_INSERT_ID();
  UPDATE otherincome SET TransNo = vid WHERE incomeid = vid;
  SELECT CurrencyID INTO vCur FROM accounts WHERE accountid = pDrAccountID;
  SELECT ai.accountid, ai.accountItemId INTO vCrAcc, vCrItem FROM accountitems ai INNER JOIN accounts a ON a.accountid = ai.accountid
    WHERE a.accountType = 'Income' AND a.CurrencyID = vCur
    ORDER BY ai.accountItemName = IFNULL(pincomeType, '') DESC, a.accountName LIKE '%Other Income%' DESC, a.accountid, ai.accountItemId LIMIT 1;
  CALL postTransaction(CONCAT('OINC-', vid), potherincomeamount, IFNULL(pdatepaid, CURDATE()),
    CONCAT('OTHER INCOME ', IFNULL(pincomeType, ''), ' ', IFNULL(pClientName, ''), ' ', IFNULL(potherincomedescription, '')),
    pDrAccountID, pDrAccountItemID, IFNULL(pbankID, 0), vCrAcc, vCrItem, 0, vCur, puserid, pchequeNumber);
END //
DELIMITER ;
