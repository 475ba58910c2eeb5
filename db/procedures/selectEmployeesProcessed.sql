DELIMITER //
CREATE PROCEDURE selectEmployeesProcessed(IN pSalaryDate DATE)
BEGIN
  SELECT e.employeeid, e.employeename, IFNULL(d.deptname, '') deptname, pp.netpay takehome, pp.processdate, pp.totalpaid,
    pp.netpay - pp.totalpaid balance, s.bankid empbankid
  FROM payrollpayments pp
    INNER JOIN employees e ON e.employeeid = pp.employeeid
    LEFT JOIN payrolldepts d ON d.deptid = e.deptid
    LEFT JOIN payrollbasicsalary s ON s.employeeid = e.employeeid
  WHERE YEAR(pp.salarydate) = YEAR(pSalaryDate) AND MONTH(pp.salarydate) = MONTH(pSalaryDate)
  ORDER BY e.employeename;
END //
DELIMITER ;
