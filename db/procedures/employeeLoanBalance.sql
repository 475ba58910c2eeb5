DELIMITER //
CREATE PROCEDURE employeeLoanBalance()
BEGIN
  SELECT e.employeename, e.employeeid, l.loanamount totalloan, IFNULL(p.totalpaid, 0) totalpaid, l.loanamount - IFNULL(p.totalpaid, 0) balance,
    e.employeeLastName, e.employeeMiddleName, IFNULL(d.deptname, '') deptname
  FROM (SELECT employeeid, SUM(loanamount) loanamount FROM payroll_loans GROUP BY employeeid) l
    INNER JOIN employees e ON e.employeeid = l.employeeid
    LEFT JOIN payrolldepts d ON d.deptid = e.deptid
    LEFT JOIN (SELECT employeeid, SUM(amountpaid) totalpaid FROM payroll_loanpayments GROUP BY employeeid) p ON p.employeeid = l.employeeid
  ORDER BY e.employeename;
END //
DELIMITER ;
