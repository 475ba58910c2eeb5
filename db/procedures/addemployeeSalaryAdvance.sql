DELIMITER $$
-- A salary advance paid out of cash or a bank (UISalaryAdvance). It reaches the books as ADV-<SalaryAdvanceid> (rule
-- in postTransaction): the account the screen names, Salary Advance, debited where the chart has one; the paying item
-- and its bank credited.
CREATE PROCEDURE addemployeeSalaryAdvance(IN pemployeeid INT, IN pSalaryAdvanceamount DECIMAL(16,2), IN pSalaryAdvanceID INT, IN pSalaryAdvancedate DATE, IN puserid INT, IN pnotes VARCHAR(500), IN ppaymode VARCHAR(50), IN pbankid INT, IN pchequenumber VARCHAR(50), IN pCrAccountID INT, IN pCrAccountItemID INT, IN pCrAccountType VARCHAR(50), IN pAccountName VARCHAR(150), IN pInvoiceID INT, IN pDateToPay DATE)
BEGIN
  INSERT INTO payroll_salaryadvances (employeeid, SalaryAdvanceamount, SalaryAdvancedate, DateToPay, userid, notes, paymode, bankid, chequenumber, CrAccountID, CrAccountItemID, CrAccountType, AccountName, InvoiceID)
  VALUES (pemployeeid, IFNULL(pSalaryAdvanceamount, 0), pSalaryAdvancedate, pDateToPay, IFNULL(puserid, 0), IFNULL(pnotes, ''), IFNULL(ppaymode, ''), IFNULL(pbankid, 0), IFNULL(pchequenumber, ''),
    IFNULL(pCrAccountID, 0), IFNULL(pCrAccountItemID, 0), IFNULL(pCrAccountType, ''), IFNULL(pAccountName, ''), IFNULL(pInvoiceID, 0));
  CALL postTransaction(CONCAT('ADV-', LAST_INSERT_ID()), pSalaryAdvanceamount, pSalaryAdvancedate,
    CONCAT('SALARY ADVANCE ', (SELECT CONCAT_WS(' ', employeename, employeelastname) FROM employees WHERE employeeid = pemployeeid)),
    IFNULL((SELECT MIN(accountid) FROM accounts WHERE accountName = 'Salary Advance'), 0), 0, 0, pCrAccountID, pCrAccountItemID, IFNULL(pbankid, 0),
    (SELECT CurrencyID FROM accounts WHERE accountid = pCrAccountID), puserid, pchequenumber);
END$$
DELIMITER ;
