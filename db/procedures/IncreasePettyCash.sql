DELIMITER //
-- Tops up petty cash (the float) from the account item picked (cash, a bank, capital...). The float is kept in
-- pettycash for the day and reaches the books as PETTYFLOAT-<id> (rule in postTransaction): the Petty Cash item of
-- the paying account's currency debited, the paying item (and its bank) credited.
CREATE PROCEDURE IncreasePettyCash(IN pbankid INT, IN pAmount DECIMAL(16,2), IN puserid INT, IN pdate DATETIME, IN pChequeNo VARCHAR(50),
  IN pCrAccountID INT, IN pCrAccountItemID INT, IN pCrAccountType VARCHAR(50), IN pCrAccountName VARCHAR(150))
BEGIN
  DECLARE cur, petty, pettyAcc INT DEFAULT 0;
  SELECT CurrencyID INTO cur FROM accounts WHERE accountid = pCrAccountID;
  SELECT ai.accountItemId, ai.accountid INTO petty, pettyAcc FROM accountitems ai JOIN accounts a ON a.accountid = ai.accountid
  WHERE a.CurrencyID = cur AND ai.accountItemName = 'Petty Cash' ORDER BY ai.accountItemId LIMIT 1;
  INSERT INTO pettycash (pettycashday, paymode, pettycashamount, chequenumber, account, userid, bankid, CurrencyId)
  VALUES (DATE(pdate), IF(IFNULL(pbankid, 0) = 0, 'Cash', 'Cheque'), pAmount, IFNULL(pChequeNo, ''), IFNULL(pCrAccountName, ''), IFNULL(puserid, 0),
    IFNULL(pbankid, 0), cur);
  CALL postTransaction(CONCAT('PETTYFLOAT-', LAST_INSERT_ID()), pAmount, pdate, CONCAT('PETTY CASH FLOAT FROM ', IFNULL(pCrAccountName, '')),
    pettyAcc, petty, 0, pCrAccountID, pCrAccountItemID, IFNULL(pbankid, 0), cur, puserid, pChequeNo);
END //
DELIMITER ;
