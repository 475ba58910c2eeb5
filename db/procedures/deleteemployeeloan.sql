DELIMITER $$
-- Cancels a staff loan with its repayments, and takes back what they wrote to the books (LOAN-<id>, LOANPAY-<id>).
CREATE PROCEDURE deleteemployeeloan(IN pemployeeid INT, IN ptransid INT, IN ploanid INT, IN ppaymode VARCHAR(50), IN pbankid INT, IN pchequenumber VARCHAR(50), IN pDrAccountID INT, IN pDrAccountItemID INT, IN pDrAccountType VARCHAR(50), IN pAccountName VARCHAR(150), IN pLoanDate DATE, IN pCancelAmount DECIMAL(16,2), IN pUserID INT)
BEGIN
  DECLARE vPay INT;
  SELECT MIN(loanpaymentid) INTO vPay FROM payroll_loanpayments WHERE LoanID = ploanid;
  WHILE vPay IS NOT NULL DO
    CALL unpostTransactions(CONCAT('LOANPAY-', vPay));
    SELECT MIN(loanpaymentid) INTO vPay FROM payroll_loanpayments WHERE LoanID = ploanid AND loanpaymentid > vPay;
  END WHILE;
  CALL unpostTransactions(CONCAT('LOAN-', ploanid));
  DELETE FROM payroll_loanpayments WHERE LoanID = ploanid;
  DELETE FROM payroll_loans WHERE loanid = ploanid;
END$$
DELIMITER ;
