DELIMITER //
-- A general or transport expense paid out of cash or a bank (UICompanyExpenses). TransNo is the row's own id, the number
-- the screen edits and deletes by; the payment reaches the books as EXP-<id> (rule in postTransaction): the expense
-- charge's item debited, the paying item and its bank credited.
CREATE PROCEDURE addexpensetransaction(IN pdescriptionid INT, IN pexpenseamount DECIMAL(16,2), IN pexpenseuserid INT, IN pexpensedate DATETIME,
  IN precipientid INT, IN pchequenumber VARCHAR(50), IN pDrAccountID INT, IN pDrAccountItemID INT, IN pAccountName VARCHAR(150), IN pDrAccountType VARCHAR(50),
  IN pCrAccountID INT, IN pCrAccountItemID INT, IN pCrAccountName VARCHAR(150), IN pCrAccountType VARCHAR(50), IN pBankID INT, IN pBillofLading VARCHAR(100),
  IN pcarnumber VARCHAR(50), IN pemployeeid INT, IN pdestinationID INT, IN pOriginID INT, IN pTransCustomerid INT, IN pDescribeExpense VARCHAR(500),
  IN pCurrencyId INT)
BEGIN
  DECLARE newID INT;
  INSERT INTO expensestransactions (chargeid, expenseamount, expenseuserid, expensedate, recipientid, chequenumber, DrAccountID, DrAccountItemID, DrAccountName,
    DrAccountType, CrAccountID, CrAccountItemID, CrAccountName, CrAccountType, BankID, BillofLading, carnumber, employeeid, destinationID, OriginID,
    TransCustomerid, DescribeExpense, CurrencyId, Paymode)
  VALUES (IFNULL(pdescriptionid, 0), pexpenseamount, IFNULL(pexpenseuserid, 0), pexpensedate, IFNULL(precipientid, 0), IFNULL(pchequenumber, ''),
    IFNULL(pDrAccountID, 0), IFNULL(pDrAccountItemID, 0), IFNULL(pAccountName, ''), IFNULL(pDrAccountType, ''), IFNULL(pCrAccountID, 0), IFNULL(pCrAccountItemID, 0),
    IFNULL(pCrAccountName, ''), IFNULL(pCrAccountType, ''), IFNULL(pBankID, 0), IFNULL(pBillofLading, ''), IFNULL(pcarnumber, ''), IFNULL(pemployeeid, 0),
    IFNULL(pdestinationID, 0), IFNULL(pOriginID, 0), IFNULL(pTransCustomerid, 0), IFNULL(pDescribeExpense, ''), IFNULL(pCurrencyId, 0), IFNULL(pCrAccountName, ''));
  SET newID = LAST_INSERT_ID();
  UPDATE expensestransactions SET TransNo = newID WHERE expensestransid = newID;
  CALL postTransaction(CONCAT('EXP-', newID), pexpenseamount, pexpensedate,
    CONCAT('EXPENSE ', IFNULL((SELECT chargename FROM charges WHERE chargeid = pdescriptionid), ''), ' ', IFNULL(pDescribeExpense, '')),
    pDrAccountID, pDrAccountItemID, 0, pCrAccountID, pCrAccountItemID, IFNULL(pBankID, 0), pCurrencyId, pexpenseuserid, pchequenumber);
END //
DELIMITER ;
