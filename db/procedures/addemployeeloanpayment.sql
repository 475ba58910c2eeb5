DELIMITER $$
-- A repayment of a staff loan into cash or a bank (UILoanPayment). It reaches the books as LOANPAY-<loanpaymentid>
-- (rule in postTransaction): the receiving item and its bank debited, the Staff Loans account credited where the
-- chart has one.
CREATE PROCEDURE addemployeeloanpayment(IN pamountpaid DECIMAL(16,2), IN pemployeeid INT, IN pChequenumber VARCHAR(50), IN ppaymentmode VARCHAR(50), IN puserid INT, IN pdatepaid DATE, IN pbankid INT, IN pLoanID INT, IN pDrAccountID INT, IN pDrAccountItemID INT, IN pDrAccountType VARCHAR(50), IN pAccountName VARCHAR(150))
BEGIN
  INSERT INTO payroll_loanpayments (LoanID, employeeid, amountpaid, Chequenumber, paymentmode, userid, datepaid, bankid, DrAccountID, DrAccountItemID, DrAccountType, AccountName)
  VALUES (IFNULL(pLoanID, 0), pemployeeid, IFNULL(pamountpaid, 0), IFNULL(pChequenumber, ''), IFNULL(ppaymentmode, ''), IFNULL(puserid, 0), pdatepaid, IFNULL(pbankid, 0),
    IFNULL(pDrAccountID, 0), IFNULL(pDrAccountItemID, 0), IFNULL(pDrAccountType, ''), IFNULL(pAccountName, ''));
  CALL postTransaction(CONCAT('LOANPAY-', LAST_INSERT_ID()), pamountpaid, pdatepaid,
    CONCAT('STAFF LOAN REPAYMENT ', (SELECT CONCAT_WS(' ', employeename, employeelastname) FROM employees WHERE employeeid = pemployeeid)),
    pDrAccountID, pDrAccountItemID, IFNULL(pbankid, 0), IFNULL((SELECT MIN(accountid) FROM accounts WHERE accountName = 'Staff Loans'), 0), 0, 0,
    (SELECT CurrencyID FROM accounts WHERE accountid = pDrAccountID), puserid, pChequenumber);
END$$
DELIMITER ;
