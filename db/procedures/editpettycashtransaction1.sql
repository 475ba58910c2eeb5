DELIMITER //
-- Edits a petty cash payment; its entry (PETTY-<id>) is taken back and posted again with the new values, still paid
-- out of the petty cash item it was paid from (rule in postTransaction).
CREATE PROCEDURE editpettycashtransaction1(IN ppettycashtransid INT, IN pdescriptionid INT, IN pexpenseamount DECIMAL(16,2), IN pexpenseuserid INT,
  IN pexpensedate DATETIME, IN precipientid INT, IN poceanmasterid INT, IN pcustomerid INT, IN ptranstype VARCHAR(50), IN paccount VARCHAR(100),
  IN poldamount DECIMAL(16,2), IN pemployeeid INT, IN pDriver VARCHAR(150), IN pcarnumber VARCHAR(50), IN pdestinationID INT, IN pclientid INT,
  IN pBillofLading VARCHAR(100), IN pDrAccID INT, IN pDrAccItemID INT, IN pPettyCashDescription VARCHAR(500), IN pVourcherNo VARCHAR(50),
  IN poriginID INT, IN pInterchange VARCHAR(50))
BEGIN
  UPDATE pettycashtransactions SET descriptionid = IFNULL(pdescriptionid, descriptionid), expenseamount = pexpenseamount, expenseuserid = pexpenseuserid,
    expensedate = pexpensedate, recipientid = IFNULL(precipientid, 0), oceanmasterid = IFNULL(poceanmasterid, 0), customerid = IFNULL(pcustomerid, 0),
    transtype = IFNULL(ptranstype, transtype), account = IFNULL(paccount, account), employeeid = IFNULL(pemployeeid, 0), Driver = IFNULL(pDriver, ''),
    carnumber = IFNULL(pcarnumber, ''), destinationID = IFNULL(pdestinationID, 0), TransCustomerid = IFNULL(pclientid, 0), BillofLading = IFNULL(pBillofLading, ''),
    DrAccountID = IF(IFNULL(pDrAccItemID, 0) = 0, DrAccountID, pDrAccID), DrAccountItemID = IF(IFNULL(pDrAccItemID, 0) = 0, DrAccountItemID, pDrAccItemID),
    Description = IFNULL(pPettyCashDescription, ''), VourcherNo = IFNULL(pVourcherNo, ''), OriginID = IFNULL(poriginID, 0), Interchange = IFNULL(pInterchange, '')
  WHERE transactionid = ppettycashtransid;
  CALL unpostTransactions(CONCAT('PETTY-', ppettycashtransid));
  CALL postTransaction(CONCAT('PETTY-', ppettycashtransid), pexpenseamount, pexpensedate,
    (SELECT CONCAT('PETTY CASH ', IFNULL(c.chargename, ''), ' ', t.Description) FROM pettycashtransactions t LEFT JOIN charges c ON c.chargeid = t.descriptionid WHERE t.transactionid = ppettycashtransid),
    (SELECT DrAccountID FROM pettycashtransactions WHERE transactionid = ppettycashtransid), (SELECT DrAccountItemID FROM pettycashtransactions WHERE transactionid = ppettycashtransid), 0,
    (SELECT CrAccountID FROM pettycashtransactions WHERE transactionid = ppettycashtransid), (SELECT CrAccountItemID FROM pettycashtransactions WHERE transactionid = ppettycashtransid), 0,
    (SELECT CurrencyId FROM pettycashtransactions WHERE transactionid = ppettycashtransid), pexpenseuserid, pVourcherNo);
END //
DELIMITER ;
