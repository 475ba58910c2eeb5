DELIMITER $$
CREATE PROCEDURE addemployeeloanpayment(IN pamountpaid DECIMAL(16,2), IN pemployeeid INT, IN pChequenumber VARCHAR(50), IN ppaymentmode VARCHAR(50), IN puserid INT, IN pdatepaid DATE, IN pbankid INT, IN pLoanID INT, IN pDrAccountID INT, IN pDrAccountItemID INT, IN pDrAccountType VARCHAR(50), IN pAccountName VARCHAR(150))
BEGIN
  INSERT INTO payroll_loanpayments (LoanID, employeeid, amountpaid, Chequenumber, paymentmode, userid, datepaid, bankid, DrAccountID, DrAccountItemID, DrAccountType, AccountName)
  VALUES (IFNULL(pLoanID, 0), pemployeeid, IFNULL(pamountpaid, 0), IFNULL(pChequenumber, ''), IFNULL(ppaymentmode, ''), IFNULL(puserid, 0), pdatepaid, IFNULL(pbankid, 0),
    IFNULL(pDrAccountID, 0), IFNULL(pDrAccountItemID, 0), IFNULL(pDrAccountType, ''), IFNULL(pAccountName, ''));
END$$
DELIMITER ;
