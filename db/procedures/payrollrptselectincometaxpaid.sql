DELIMITER $$
CREATE PROCEDURE payrollrptselectincometaxpaid(IN psalarydate DATE)
BEGIN
  SELECT e.employeename EmployeeName, e.employeetitle, pp.grosspay, pp.ssfdeduction ssf_deduction, pp.taxableincome taxableIncome, pp.incometax IncomeTax, pp.totalallowance,
    e.TIN, e.employeeMiddleName, e.employeeLastName
  FROM payrollpayments pp
    INNER JOIN employees e ON e.employeeid = pp.employeeid
    LEFT JOIN payrollbasicsalary s ON s.employeeid = e.employeeid
  WHERE YEAR(pp.salarydate) = YEAR(psalarydate) AND MONTH(pp.salarydate) = MONTH(psalarydate)
  ORDER BY e.employeename;
END$$
DELIMITER ;
