DELIMITER //
CREATE PROCEDURE addpettyCashRequest(IN pdescriptionid INT, IN pexpenseamount DECIMAL(16,2), IN pexpenseuserid INT, IN pexpensedate DATETIME, IN precipientid INT,
  IN poceanmasterid INT, IN pcustomerid INT, IN ptranstype VARCHAR(50), IN paccount VARCHAR(100), IN phseid INT, IN pcarnumber VARCHAR(50), IN pemployeeid INT,
  IN pdestinationID INT, IN pTransCustomerid INT, IN pvendorid INT, IN pvendortype VARCHAR(5), IN pBillofLading VARCHAR(100), IN pInterchange VARCHAR(100),
  IN pPettyCashDescription VARCHAR(500), OUT pPettycasshTransID INT)
BEGIN
  -- An expense request, Pending until it is approved, authorized and paid; no money moves here (the payment records it).
  INSERT INTO pettycashrequests (descriptionid, expenseamount, expenseuserid, expensedate, recipientid, oceanmasterid, norrarixid, customerid, transtype, account, carnumber,
    employeeid, destinationid, TransCustomerid, vendorid, vendortype, BillofLading, Interchange, Description)
  VALUES (pdescriptionid, IFNULL(pexpenseamount, 0), pexpenseuserid, IFNULL(pexpensedate, NOW()), IFNULL(precipientid, 0), IFNULL(poceanmasterid, 0), IFNULL(phseid, 0),
    IFNULL(pcustomerid, 0), IFNULL(ptranstype, ''), IFNULL(paccount, ''), IFNULL(pcarnumber, ''), IFNULL(pemployeeid, 0), IFNULL(pdestinationID, 0), IFNULL(pTransCustomerid, 0),
    IFNULL(pvendorid, 0), IFNULL(pvendortype, ''), IFNULL(pBillofLading, ''), IFNULL(pInterchange, ''), IFNULL(pPettyCashDescription, ''));
  SET pPettycasshTransID = LAST_INSERT_ID();
END //
DELIMITER ;
