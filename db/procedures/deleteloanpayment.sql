DELIMITER $$
CREATE PROCEDURE deleteloanpayment(IN ploanpaymentid INT)
BEGIN
  DELETE FROM payroll_loanpayments WHERE loanpaymentid = ploanpaymentid;
END$$
DELIMITER ;
