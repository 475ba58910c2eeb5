DELIMITER $$
CREATE PROCEDURE selectemployeetotalloan()
BEGIN
  SELECT MAX(l.loanid) loanID, e.employeeid, e.employeename, SUM(l.loanamount) totalloan, IFNULL((SELECT SUM(amountpaid) FROM payroll_loanpayments WHERE employeeid = e.employeeid), 0) totalpaid,
    SUM(l.loanamount) - IFNULL((SELECT SUM(amountpaid) FROM payroll_loanpayments WHERE employeeid = e.employeeid), 0) balance
  FROM payroll_loans l INNER JOIN employees e ON e.employeeid = l.employeeid GROUP BY e.employeeid, e.employeename ORDER BY e.employeename;
END$$
DELIMITER ;
