DELIMITER $$
CREATE PROCEDURE addemployeeloan(IN pemployeeid INT, IN ploanamount DECIMAL(16,2), IN ploanID INT, IN ploandate DATE, IN puserid INT, IN pnotes VARCHAR(500), IN ppaymode VARCHAR(50), IN pbankid INT, IN pchequenumber VARCHAR(50), IN pCrAccountID INT, IN pCrAccountItemID INT, IN pCrAccountType VARCHAR(50), IN pAccountName VARCHAR(150), IN pInvoiceID INT)
BEGIN
  INSERT INTO payroll_loans (employeeid, loanamount, loandate, user, notes, paymode, bankid, chequenumber, CrAccountID, CrAccountItemID, CrAccountType, AccountName, InvoiceID)
  VALUES (pemployeeid, IFNULL(ploanamount, 0), ploandate, IFNULL(puserid, 0), IFNULL(pnotes, ''), IFNULL(ppaymode, ''), IFNULL(pbankid, 0), IFNULL(pchequenumber, ''),
    IFNULL(pCrAccountID, 0), IFNULL(pCrAccountItemID, 0), IFNULL(pCrAccountType, ''), IFNULL(pAccountName, ''), IFNULL(pInvoiceID, 0));
END$$
DELIMITER ;
