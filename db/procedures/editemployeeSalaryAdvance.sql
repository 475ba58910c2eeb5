DELIMITER $$
CREATE PROCEDURE editemployeeSalaryAdvance(IN pSalaryAdvanceid INT, IN pemployeeid INT, IN pSalaryAdvanceamount DECIMAL(16,2), IN pSalaryAdvancepaid DECIMAL(16,2), IN pSalaryAdvancedate DATE, IN puserid INT, IN pnotes VARCHAR(500), IN ppaymode VARCHAR(50), IN pbankid INT, IN pchequenumber VARCHAR(50), IN pCrAccountID INT, IN pCrAccountItemID INT, IN pCrAccountType VARCHAR(50), IN pAccountName VARCHAR(150))
BEGIN
  UPDATE payroll_salaryadvances SET employeeid = pemployeeid, SalaryAdvanceamount = IFNULL(pSalaryAdvanceamount, 0), SalaryAdvancepaid = IFNULL(pSalaryAdvancepaid, SalaryAdvancepaid),
    SalaryAdvancedate = pSalaryAdvancedate, userid = IFNULL(puserid, 0), notes = IFNULL(pnotes, ''), paymode = IFNULL(ppaymode, ''), bankid = IFNULL(pbankid, 0),
    chequenumber = IFNULL(pchequenumber, ''), CrAccountID = IFNULL(pCrAccountID, 0), CrAccountItemID = IFNULL(pCrAccountItemID, 0), CrAccountType = IFNULL(pCrAccountType, ''), AccountName = IFNULL(pAccountName, '')
  WHERE SalaryAdvanceid = pSalaryAdvanceid;
END$$
DELIMITER ;
