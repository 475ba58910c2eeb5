DELIMITER $$
CREATE PROCEDURE editemployeeloan(IN ploanid INT, IN pemployeeid INT, IN ploanamount DECIMAL(16,2), IN ploanpaid DECIMAL(16,2), IN ploandate DATE, IN puserid INT, IN pnotes VARCHAR(500), IN ppaymode VARCHAR(50), IN pbankid INT, IN pchequenumber VARCHAR(50), IN pCrAccountID INT, IN pCrAccountItemID INT, IN pCrAccountType VARCHAR(50), IN pAccountName VARCHAR(150))
BEGIN
  UPDATE payroll_loans SET employeeid = pemployeeid, loanamount = IFNULL(ploanamount, 0), loanpaid = IFNULL(ploanpaid, 0), loandate = ploandate, user = IFNULL(puserid, 0),
    notes = IFNULL(pnotes, ''), paymode = IFNULL(ppaymode, ''), bankid = IFNULL(pbankid, 0), chequenumber = IFNULL(pchequenumber, ''), CrAccountID = IFNULL(pCrAccountID, 0),
    CrAccountItemID = IFNULL(pCrAccountItemID, 0), CrAccountType = IFNULL(pCrAccountType, ''), AccountName = IFNULL(pAccountName, '')
  WHERE loanid = ploanid;
END$$
DELIMITER ;
