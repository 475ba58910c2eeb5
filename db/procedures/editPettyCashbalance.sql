DELIMITER //
-- Bank/Cash Balance & Transactions, petty cash tab: money put into petty cash (pType 'Debit Pettycash': the petty cash
-- item debited, the item picked credited) or taken out of it ('Credit Pettycash': the item picked debited, petty cash
-- credited); pEmployeeID the employee it went through, pDetails and pBehalf what and for whom. A top up is a float of
-- the day (pettycash, as IncreasePettyCash keeps it) and reaches the books as PETTYFLOAT-<id>; a take out is its own
-- record, PETTYCASHTRANS-<transactionID> (rule in postTransaction). pBankID is the bank last picked on the screen: it
-- is the bank of the other side only where that bank is kept under the item picked.
CREATE PROCEDURE editPettyCashbalance(IN pcashbalance DECIMAL(16,2), IN puserid INT, IN pdate DATETIME, IN pType VARCHAR(50), IN pcharge VARCHAR(150),
  IN pDrAccountID INT, IN pDrAccountItemID INT, IN pCrAccountID INT, IN pCrAccountItemID INT, IN pAccountName VARCHAR(150), IN pDrAccountType VARCHAR(50),
  IN pCrAccountType VARCHAR(50), IN pBankID INT, IN pEmployeeID INT, IN pDetails VARCHAR(500), IN pBehalf VARCHAR(150))
BEGIN
  DECLARE topUp BOOLEAN DEFAULT (pType = 'Debit Pettycash');
  DECLARE cur, bank INT DEFAULT 0;
  SELECT a.CurrencyID INTO cur FROM accountitems ai JOIN accounts a ON a.accountid = ai.accountid
  WHERE ai.accountItemId = IF(topUp, pDrAccountItemID, pCrAccountItemID);
  SELECT bankid INTO bank FROM banks WHERE bankid = pBankID AND AccountItemID = IF(topUp, pCrAccountItemID, pDrAccountItemID);
  IF topUp THEN
    INSERT INTO pettycash (pettycashday, paymode, pettycashamount, account, userid, bankid, employeeid, CurrencyId)
    VALUES (DATE(pdate), IF(bank = 0, 'Cash', 'Cheque'), pcashbalance, IFNULL(pcharge, ''), IFNULL(puserid, 0), bank, IFNULL(pEmployeeID, 0), cur);
  END IF;
  CALL postTransaction(IF(topUp, CONCAT('PETTYFLOAT-', LAST_INSERT_ID()), ''), pcashbalance, pdate,
    CONCAT(IF(topUp, 'PETTY CASH FLOAT FROM ', 'PETTY CASH TO '), IFNULL(pcharge, ''), IF(IFNULL(pDetails, '') = '', '', CONCAT(' ', pDetails)),
      IF(IFNULL(pBehalf, '') = '', '', CONCAT(' ON BEHALF OF ', pBehalf))),
    pDrAccountID, pDrAccountItemID, IF(topUp, 0, bank), pCrAccountID, pCrAccountItemID, IF(topUp, bank, 0), cur, puserid, '');
  UPDATE transactions SET EntryKey = CONCAT('PETTYCASHTRANS-', transactionID), receiptNumber = IFNULL(pType, '')
  WHERE transactionID = LAST_INSERT_ID() AND EntryKey = '';
END //
DELIMITER ;
