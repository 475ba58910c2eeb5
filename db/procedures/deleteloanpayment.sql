DELIMITER $$
-- Deletes a loan repayment and takes back what it wrote to the books (LOANPAY-<id>).
CREATE PROCEDURE deleteloanpayment(IN ploanpaymentid INT)
BEGIN
  CALL unpostTransactions(CONCAT('LOANPAY-', ploanpaymentid));
  DELETE FROM payroll_loanpayments WHERE loanpaymentid = ploanpaymentid;
END$$
DELIMITER ;
