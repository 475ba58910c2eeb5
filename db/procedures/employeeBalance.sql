DELIMITER $$
CREATE PROCEDURE employeeBalance(IN pdatefrom DATE, IN pdateto DATE, IN pemployeeid INT, OUT pBalanceForwardDB DECIMAL(16,2), OUT pBalanceForwardCR DECIMAL(16,2), OUT pBalanceAsAtDB DECIMAL(16,2), OUT pBalanceAsAtCR DECIMAL(16,2), OUT totalamountdue DECIMAL(16,2), OUT totalamountpaidtodate DECIMAL(16,2), OUT totaldebit DECIMAL(16,2), OUT totalcredit DECIMAL(16,2))
BEGIN
  DECLARE vLoanBF, vPaidBF, vLoanTo, vPaidTo DECIMAL(16,2) DEFAULT 0;
  SELECT IFNULL(SUM(loanamount), 0) INTO vLoanBF FROM payroll_loans WHERE employeeid = pemployeeid AND loandate < pdatefrom;
  SELECT IFNULL(SUM(amountpaid), 0) INTO vPaidBF FROM payroll_loanpayments WHERE employeeid = pemployeeid AND datepaid < pdatefrom;
  SELECT IFNULL(SUM(loanamount), 0) INTO totaldebit FROM payroll_loans WHERE employeeid = pemployeeid AND loandate BETWEEN pdatefrom AND pdateto;
  SELECT IFNULL(SUM(amountpaid), 0) INTO totalcredit FROM payroll_loanpayments WHERE employeeid = pemployeeid AND datepaid BETWEEN pdatefrom AND pdateto;
  SET vLoanTo = vLoanBF + totaldebit, vPaidTo = vPaidBF + totalcredit;
  SET pBalanceForwardDB = GREATEST(vLoanBF - vPaidBF, 0), pBalanceForwardCR = GREATEST(vPaidBF - vLoanBF, 0);
  SET pBalanceAsAtDB = GREATEST(vLoanTo - vPaidTo, 0), pBalanceAsAtCR = GREATEST(vPaidTo - vLoanTo, 0);
  SET totalamountdue = vLoanTo, totalamountpaidtodate = vPaidTo;
END$$
DELIMITER ;
