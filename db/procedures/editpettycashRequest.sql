DELIMITER //
-- Expense Request: a request still Pending is changed; no money moves until it is paid. pDriver, pdestination (a name),
-- pclientid and poldamount are sent too; the request keeps the driver by id and the transport customer by pclientid.
CREATE PROCEDURE editpettycashRequest(IN ppettycashtransid INT, IN pdescriptionid INT, IN pexpenseamount DECIMAL(16,2), IN pexpenseuserid INT,
  IN pexpensedate DATETIME, IN precipientid INT, IN poceanmasterid INT, IN pcustomerid INT, IN ptranstype VARCHAR(50), IN paccount VARCHAR(100),
  IN poldamount DECIMAL(16,2), IN pemployeeid INT, IN pDriver VARCHAR(150), IN pcarnumber VARCHAR(50), IN pdestination VARCHAR(150), IN pclientid INT,
  IN pBillofLading VARCHAR(100), IN pPettyCashDescription VARCHAR(500), IN pvendorid INT, IN pvendortype VARCHAR(5), IN pInterchange VARCHAR(100))
BEGIN
  UPDATE pettycashrequests SET descriptionid = IFNULL(NULLIF(pdescriptionid, 0), descriptionid), expenseamount = IFNULL(pexpenseamount, 0),
    expenseuserid = IFNULL(pexpenseuserid, expenseuserid), expensedate = IFNULL(pexpensedate, expensedate), recipientid = IFNULL(precipientid, 0),
    oceanmasterid = IFNULL(poceanmasterid, 0), customerid = IFNULL(pcustomerid, 0), transtype = IFNULL(ptranstype, ''), account = IFNULL(paccount, ''),
    employeeid = IFNULL(pemployeeid, 0), carnumber = IFNULL(pcarnumber, ''),
    destinationid = IFNULL((SELECT MIN(d.transportdestinationID) FROM transportdestination d WHERE d.transportdestination = pdestination), destinationid),
    TransCustomerid = IFNULL(pclientid, 0), BillofLading = IFNULL(pBillofLading, ''), Description = IFNULL(pPettyCashDescription, ''),
    vendorid = IFNULL(pvendorid, 0), vendortype = IFNULL(pvendortype, ''), Interchange = IFNULL(pInterchange, '')
  WHERE pettycashRequestid = ppettycashtransid AND RequestStatus = 'Pending';
END //
DELIMITER ;
