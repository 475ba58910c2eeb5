DELIMITER //
-- A petty cash payment (Petty Cash screen) in its currency, paid out of the petty cash item picked (pCrAccountItemId).
-- It reaches the books as PETTY-<id> (rule in postTransaction): the expense charge's item debited, petty cash credited.
CREATE PROCEDURE addpettycashtransaction3(IN pdescriptionid INT, IN pexpenseamount DECIMAL(16,2), IN pexpenseuserid INT, IN pexpensedate DATETIME,
  IN precipientid INT, IN poceanmasterid INT, IN ptranstype VARCHAR(50), IN paccount VARCHAR(100), IN phseid INT, IN pTransCustomerid INT, IN pvendorid INT,
  IN pvendortype CHAR(1), IN pDrAccID INT, IN pDrAccItemID INT, IN pPettyCashDescription VARCHAR(500), IN pRequestID INT, IN pYardID INT,
  IN pBillofLading VARCHAR(100), IN pcarnumber VARCHAR(50), IN pemployeeid INT, IN pDriver VARCHAR(150), IN pContainerNumber VARCHAR(50),
  IN pdestinationID INT, IN pOriginID INT, IN pVourcherNo VARCHAR(50), IN pcustomerid INT, IN pInterchange VARCHAR(50), IN pPortCallID INT,
  IN pCurrencyId INT, IN pCurrencyRate DECIMAL(16,6), IN pCrAccountId INT, IN pCrAccountItemId INT, IN pCrAccountName VARCHAR(150),
  IN pCrAccountType VARCHAR(50), OUT pPettycasshTransID INT)
BEGIN
  INSERT INTO pettycashtransactions (descriptionid, expenseamount, expenseuserid, expensedate, recipientid, oceanmasterid, customerid, transtype, account,
    CurrencyId, CurrencyRate, houseid, TransCustomerid, vendorid, vendortype, DrAccountID, DrAccountItemID, CrAccountID, CrAccountItemID, CrAccountName,
    CrAccountType, Description, RequestID, YardID, BillofLading, carnumber, employeeid, Driver, ContainerNumber, destinationID, OriginID, VourcherNo,
    Interchange, PortCallID)
  VALUES (IFNULL(pdescriptionid, 0), pexpenseamount, IFNULL(pexpenseuserid, 0), pexpensedate, IFNULL(precipientid, 0), IFNULL(poceanmasterid, 0),
    IFNULL(pcustomerid, 0), IFNULL(ptranstype, ''), IFNULL(paccount, ''), IFNULL(pCurrencyId, 0), IFNULL(pCurrencyRate, 1), IFNULL(phseid, 0),
    IFNULL(pTransCustomerid, 0), IFNULL(pvendorid, 0), IFNULL(pvendortype, ''), IFNULL(pDrAccID, 0), IFNULL(pDrAccItemID, 0), IFNULL(pCrAccountId, 0),
    IFNULL(pCrAccountItemId, 0), IFNULL(pCrAccountName, ''), IFNULL(pCrAccountType, ''), IFNULL(pPettyCashDescription, ''), IFNULL(pRequestID, 0),
    IFNULL(pYardID, 0), IFNULL(pBillofLading, ''), IFNULL(pcarnumber, ''), IFNULL(pemployeeid, 0), IFNULL(pDriver, ''), IFNULL(pContainerNumber, ''),
    IFNULL(pdestinationID, 0), IFNULL(pOriginID, 0), IFNULL(pVourcherNo, ''), IFNULL(pInterchange, ''), IFNULL(pPortCallID, 0));
  SET pPettycasshTransID = LAST_INSERT_ID();
  -- An authorized expense request paid here (Expense Request > PAY) is PAID by this payment (TransNo; reversed by deletepettycashtransactionByTransNo).
  UPDATE pettycashrequests SET RequestStatus = 'PAID', TransNo = pPettycasshTransID WHERE pettycashRequestid = IFNULL(pRequestID, 0) AND RequestStatus = 'AUTHORIZED';
  CALL postTransaction(CONCAT('PETTY-', pPettycasshTransID), pexpenseamount, pexpensedate,
    CONCAT('PETTY CASH ', IFNULL((SELECT chargename FROM charges WHERE chargeid = pdescriptionid), ''), ' ', IFNULL(pPettyCashDescription, '')),
    pDrAccID, pDrAccItemID, 0, pCrAccountId, pCrAccountItemId, 0, pCurrencyId, pexpenseuserid, pVourcherNo);
END //
DELIMITER ;
