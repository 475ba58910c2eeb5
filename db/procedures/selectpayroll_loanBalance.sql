DELIMITER $$
CREATE PROCEDURE selectpayroll_loanBalance(IN pemployeeid INT)
BEGIN
  SELECT e.employeeid, e.employeename, SUM(l.loanamount) totalloan, IFNULL((SELECT SUM(amountpaid) FROM payroll_loanpayments WHERE employeeid = e.employeeid), 0) totalpaid,
    SUM(l.loanamount) - IFNULL((SELECT SUM(amountpaid) FROM payroll_loanpayments WHERE employeeid = e.employeeid), 0) balance
  FROM payroll_loans l INNER JOIN employees e ON e.employeeid = l.employeeid WHERE l.employeeid = pemployeeid GROUP BY e.employeeid, e.employeename;
END$$
DELIMITER ;
