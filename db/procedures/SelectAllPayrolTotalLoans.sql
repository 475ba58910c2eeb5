DELIMITER //
CREATE PROCEDURE SelectAllPayrolTotalLoans()
BEGIN
  SELECT e.employeeid, e.employeename, e.employeeLastName, e.employeeMiddleName, l.loanamount,
    IFNULL(p.totalpaid, 0) totalpaid, l.loanamount - IFNULL(p.totalpaid, 0) Loanbalance
  FROM (SELECT employeeid, SUM(loanamount) loanamount FROM payroll_loans GROUP BY employeeid) l
    INNER JOIN employees e ON e.employeeid = l.employeeid
    LEFT JOIN (SELECT employeeid, SUM(amountpaid) totalpaid FROM payroll_loanpayments GROUP BY employeeid) p ON p.employeeid = l.employeeid
  ORDER BY e.employeename;
END //
DELIMITER ;
