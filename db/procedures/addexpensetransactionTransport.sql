DELIMITER //
-- Container / Yard Expenses: an expense on a container of a log book job (a driver's allowance when paid to a staff
-- member), with the job's BL, truck and client; it reaches the books as EXP-<id> as every expense does
-- (addexpensetransaction): the expense charge's item debited, the paying item credited.
CREATE PROCEDURE addexpensetransactionTransport(IN pdescriptionid INT, IN pexpenseamount DECIMAL(16,2), IN pexpenseuserid INT, IN pexpensedate DATETIME, IN precipientid INT, IN pchequenumber VARCHAR(50),
  IN pDrAccountID INT, IN pDrAccountItemID INT, IN pAccountName VARCHAR(150), IN pDrAccountType VARCHAR(50), IN pCrAccountID INT, IN pCrAccountItemID INT,
  IN pCrAccountName VARCHAR(150), IN pCrAccountType VARCHAR(50), IN pBankID INT, IN pContNo VARCHAR(50), IN pLogID INT, IN pCurrencyId INT)
BEGIN
  DECLARE newID INT;
  INSERT INTO expensestransactions (chargeid, expenseamount, expenseuserid, expensedate, recipientid, chequenumber, DrAccountID, DrAccountItemID, DrAccountName,
    DrAccountType, CrAccountID, CrAccountItemID, CrAccountName, CrAccountType, BankID, ContainerNumber, BillofLading, carnumber, TransCustomerid, YardID, CurrencyId, Paymode)
  SELECT IFNULL(pdescriptionid, 0), pexpenseamount, IFNULL(pexpenseuserid, 0), pexpensedate, IFNULL(precipientid, 0), IFNULL(pchequenumber, ''), IFNULL(pDrAccountID, 0),
    IFNULL(pDrAccountItemID, 0), IFNULL(pAccountName, ''), IFNULL(pDrAccountType, ''), IFNULL(pCrAccountID, 0), IFNULL(pCrAccountItemID, 0), IFNULL(pCrAccountName, ''),
    IFNULL(pCrAccountType, ''), IFNULL(pBankID, 0), IFNULL(pContNo, ''), IFNULL(MAX(l.Billoflading), ''), IFNULL(MAX(v.VehicleReg), ''), IFNULL(MAX(l.ClientID), 0),
    IFNULL(MAX(l.YardID), 0), IFNULL(pCurrencyId, 0), IFNULL(pCrAccountName, '')
  FROM (SELECT 1 x) one LEFT JOIN logbook l ON l.logID = pLogID LEFT JOIN log_companyvehicles v ON v.VehicleID = l.carID;
  SET newID = LAST_INSERT_ID();
  UPDATE expensestransactions SET TransNo = newID WHERE expensestransid = newID;
  CALL postTransaction(CONCAT('EXP-', newID), pexpenseamount, pexpensedate,
    CONCAT('EXPENSE ', IFNULL((SELECT chargename FROM charges WHERE chargeid = pdescriptionid), ''), ' ', IFNULL(pContNo, '')),
    pDrAccountID, pDrAccountItemID, 0, pCrAccountID, pCrAccountItemID, IFNULL(pBankID, 0), pCurrencyId, pexpenseuserid, pchequenumber);
END //
DELIMITER ;
