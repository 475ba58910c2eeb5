DELIMITER $$
CREATE PROCEDURE deleteemployeeloan(IN pemployeeid INT, IN ptransid INT, IN ploanid INT, IN ppaymode VARCHAR(50), IN pbankid INT, IN pchequenumber VARCHAR(50), IN pDrAccountID INT, IN pDrAccountItemID INT, IN pDrAccountType VARCHAR(50), IN pAccountName VARCHAR(150), IN pLoanDate DATE, IN pCancelAmount DECIMAL(16,2), IN pUserID INT)
BEGIN
  DELETE FROM payroll_loanpayments WHERE LoanID = ploanid;
  DELETE FROM payroll_loans WHERE loanid = ploanid;
END$$
DELIMITER ;
