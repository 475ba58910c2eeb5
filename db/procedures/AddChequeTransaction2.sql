DELIMITER //
-- An expense paid by cheque or cash (Cheque Payments), kept with the expenses (expensestransactions) so that the day's
-- list, the outgoing cheques and the expense reports show it. TransNo is the row's own id; the payment reaches the
-- books as EXP-<id> (rule in postTransaction): the expense charge's item debited, the paying item and its bank credited.
-- pCompanyexpenseId is the record the cheque pays: the cheque screens send 0 (a new expense); Expense Request > PAY
-- sends the authorized request, which this payment makes PAID (TransNo; RequestID keeps the link for its reversal).
CREATE PROCEDURE AddChequeTransaction2(IN pdescriptionid INT, IN pexpenseamount DECIMAL(16,2), IN pexpenseuserid INT, IN pexpensedate DATETIME,
  IN precipientid INT, IN poceanmasterid INT, IN paccount VARCHAR(10), IN phseid INT, IN pCompanyexpenseId INT, IN pTransCustomerid INT, IN pvendorid INT,
  IN pvendortype CHAR(1), IN pDrAccID INT, IN pDrAccItemID INT, IN pCrAccID INT, IN pCrAccItemID INT, IN pCrAccName VARCHAR(150), IN pChequeNo VARCHAR(50),
  IN pBankID INT, IN pChequeDescription VARCHAR(500), IN pYardID INT, IN pBillofLading VARCHAR(100), IN pcarnumber VARCHAR(50), IN pemployeeid INT,
  IN pDriver VARCHAR(150), IN pContainerNumber VARCHAR(50), IN pdestinationID INT, IN pOriginID INT, IN pVourcherNo VARCHAR(50), IN pcustomerid INT,
  IN pCurrencyID INT, IN pCurrencyRate DECIMAL(16,6), IN pPortcallID INT, OUT pChequeTransID INT)
BEGIN
  INSERT INTO expensestransactions (chargeid, expenseamount, expenseuserid, expensedate, recipientid, chequenumber, DrAccountID, DrAccountItemID, DrAccountName,
    DrAccountType, CrAccountID, CrAccountItemID, CrAccountName, CrAccountType, BankID, BillofLading, carnumber, employeeid, destinationID, OriginID,
    TransCustomerid, DescribeExpense, CurrencyId, oceanmasterid, Paymode, VourcherNo, vendorid, vendortype, houseid, customerid, ContainerNumber, YardID,
    PortcallID, CurrencyRate, RequestID)
  SELECT IFNULL(pdescriptionid, 0), pexpenseamount, IFNULL(pexpenseuserid, 0), pexpensedate, IFNULL(precipientid, 0), IFNULL(pChequeNo, ''),
    IFNULL(pDrAccID, 0), IFNULL(pDrAccItemID, 0), IFNULL(da.accountName, ''), IFNULL(da.accountType, ''), IFNULL(pCrAccID, 0), IFNULL(pCrAccItemID, 0),
    IFNULL(pCrAccName, ''), IFNULL(ca.accountType, ''), IFNULL(pBankID, 0), IFNULL(pBillofLading, ''), IFNULL(pcarnumber, ''), IFNULL(pemployeeid, 0),
    IFNULL(pdestinationID, 0), IFNULL(pOriginID, 0), IFNULL(pTransCustomerid, 0), IFNULL(pChequeDescription, ''), IFNULL(pCurrencyID, 0),
    NULLIF(IFNULL(poceanmasterid, 0), 0), IFNULL(pCrAccName, ''), IFNULL(pVourcherNo, ''), IFNULL(pvendorid, 0), IFNULL(pvendortype, ''), IFNULL(phseid, 0),
    IFNULL(pcustomerid, 0), IFNULL(pContainerNumber, ''), IFNULL(pYardID, 0), IFNULL(pPortcallID, 0), IFNULL(pCurrencyRate, 1), IFNULL(pCompanyexpenseId, 0)
  FROM (SELECT 1) one LEFT JOIN accounts da ON da.accountid = pDrAccID LEFT JOIN accounts ca ON ca.accountid = pCrAccID;
  SET pChequeTransID = LAST_INSERT_ID();
  UPDATE expensestransactions SET TransNo = pChequeTransID WHERE expensestransid = pChequeTransID;
  UPDATE pettycashrequests SET RequestStatus = 'PAID', TransNo = pChequeTransID WHERE pettycashRequestid = IFNULL(pCompanyexpenseId, 0) AND RequestStatus = 'AUTHORIZED';
  CALL postTransaction(CONCAT('EXP-', pChequeTransID), pexpenseamount, pexpensedate,
    CONCAT(IF(IFNULL(pChequeNo, '') = '', 'EXPENSE ', CONCAT('CHQ ', pChequeNo, ' ')), IFNULL((SELECT chargename FROM charges WHERE chargeid = pdescriptionid), ''),
      ' ', IFNULL(pChequeDescription, '')),
    pDrAccID, pDrAccItemID, 0, pCrAccID, pCrAccItemID, IFNULL(pBankID, 0), pCurrencyID, pexpenseuserid, pVourcherNo);
END //
DELIMITER ;
