DELIMITER $$
-- A staff loan paid out of cash or a bank (UIAddEmployeeLoan). It reaches the books as LOAN-<loanid> (rule in
-- postTransaction): the account the screen names, Staff Loans, debited where the chart has one; the paying item and
-- its bank credited.
CREATE PROCEDURE addemployeeloan(IN pemployeeid INT, IN ploanamount DECIMAL(16,2), IN ploanID INT, IN ploandate DATE, IN puserid INT, IN pnotes VARCHAR(500), IN ppaymode VARCHAR(50), IN pbankid INT, IN pchequenumber VARCHAR(50), IN pCrAccountID INT, IN pCrAccountItemID INT, IN pCrAccountType VARCHAR(50), IN pAccountName VARCHAR(150), IN pInvoiceID INT)
BEGIN
  INSERT INTO payroll_loans (employeeid, loanamount, loandate, user, notes, paymode, bankid, chequenumber, CrAccountID, CrAccountItemID, CrAccountType, AccountName, InvoiceID)
  VALUES (pemployeeid, IFNULL(ploanamount, 0), ploandate, IFNULL(puserid, 0), IFNULL(pnotes, ''), IFNULL(ppaymode, ''), IFNULL(pbankid, 0), IFNULL(pchequenumber, ''),
    IFNULL(pCrAccountID, 0), IFNULL(pCrAccountItemID, 0), IFNULL(pCrAccountType, ''), IFNULL(pAccountName, ''), IFNULL(pInvoiceID, 0));
  CALL postTransaction(CONCAT('LOAN-', LAST_INSERT_ID()), ploanamount, ploandate,
    CONCAT('STAFF LOAN ', (SELECT CONCAT_WS(' ', employeename, employeelastname) FROM employees WHERE employeeid = pemployeeid)),
    IFNULL((SELECT MIN(accountid) FROM accounts WHERE accountName = 'Staff Loans'), 0), 0, 0, pCrAccountID, pCrAccountItemID, IFNULL(pbankid, 0),
    (SELECT CurrencyID FROM accounts WHERE accountid = pCrAccountID), puserid, pchequenumber);
END$$
DELIMITER ;
