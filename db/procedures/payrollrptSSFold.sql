DELIMITER $$
CREATE PROCEDURE payrollrptSSFold(IN psalarydate DATE)
BEGIN
  SELECT pp.grosspay, pp.ssfdeduction employeessf, pp.employerssf, e.employeename, CAST(e.employeeid AS CHAR) employeeid, pp.salarydate, pp.basicsalary, IFNULL(s.ssfno, '') ssfno
  FROM payrollpayments pp
    INNER JOIN employees e ON e.employeeid = pp.employeeid
    LEFT JOIN payrollbasicsalary s ON s.employeeid = e.employeeid
  WHERE YEAR(pp.salarydate) = YEAR(psalarydate) AND MONTH(pp.salarydate) = MONTH(psalarydate) AND pp.ssfdeduction + pp.employerssf > 0
  ORDER BY e.employeename;
END$$
DELIMITER ;
