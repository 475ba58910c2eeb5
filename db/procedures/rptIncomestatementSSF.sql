DELIMITER //
-- The social security on the salaries processed for the months of the period, one row an employee's month.
CREATE PROCEDURE rptIncomestatementSSF(IN pdatefrom DATE, IN pdateto DATE)
BEGIN
  SELECT pp.grosspay, pp.ssfdeduction employeessf, pp.employerssf, e.employeename, CAST(e.employeeid AS CHAR) employeeid, pp.salarydate, pp.basicsalary,
    IFNULL(s.ssfno, '') ssfno, e.employeeMiddleName, e.employeeLastName, pp.ssfdeduction + pp.employerssf ssftier,
    pp.ssfdeduction ssfEmployee, pp.employerssf ssfEmployer, pp.ssfdeduction + pp.employerssf totalssf
  FROM payrollpayments pp INNER JOIN employees e ON e.employeeid = pp.employeeid LEFT JOIN payrollbasicsalary s ON s.employeeid = e.employeeid
  WHERE pp.salarydate BETWEEN pdatefrom AND pdateto ORDER BY pp.salarydate, e.employeename;
END //
DELIMITER ;
