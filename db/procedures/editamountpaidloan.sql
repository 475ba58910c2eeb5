DELIMITER $$
CREATE PROCEDURE editamountpaidloan(IN ploanpaymentid INT, IN pamountpaid DECIMAL(16,2), IN ppaymentmode VARCHAR(50), IN puserid INT)
BEGIN
  UPDATE payroll_loanpayments SET amountpaid = IFNULL(pamountpaid, 0), paymentmode = IFNULL(ppaymentmode, ''), userid = IFNULL(puserid, 0) WHERE loanpaymentid = ploanpaymentid;
END$$
DELIMITER ;
