DELIMITER $$
-- The SSF Tier report: each employee whose salary of the month of psalarydate was processed with social security,
-- and the share of the picked tier (pPercent of the basic salary).
CREATE PROCEDURE payrollrptSSFSSNIT(IN psalarydate DATE, IN pPercent DECIMAL(8,4))
BEGIN
  SELECT pp.grosspay, pp.ssfdeduction employeessf, pp.employerssf, e.employeename, CAST(e.employeeid AS CHAR) employeeid, pp.salarydate, pp.basicsalary,
    IFNULL(s.ssfno, '') ssfno, e.employeeLastName, e.employeeMiddleName, pp.basicsalary * IFNULL(pPercent, 0) / 100 ssfTier, IFNULL(s.TierNo, '') TierNo, e.StaffNo
  FROM payrollpayments pp
    INNER JOIN employees e ON e.employeeid = pp.employeeid
    LEFT JOIN payrollbasicsalary s ON s.employeeid = e.employeeid
  WHERE YEAR(pp.salarydate) = YEAR(psalarydate) AND MONTH(pp.salarydate) = MONTH(psalarydate) AND pp.ssfdeduction + pp.employerssf > 0
  ORDER BY e.employeename;
END$$
DELIMITER ;
