DELIMITER $$
CREATE PROCEDURE payslippayrolldeductions(IN pemployeeid INT, IN psalarydate DATE)
BEGIN
  SELECT x.deductionname, x.amountdeducted FROM (
    SELECT c.Contribution_Type_Name deductionname, IF(ec.variation = 'PERCENTAGE', pp.basicsalary * ec.EmployeeAmount / 100, ec.EmployeeAmount) amountdeducted
      FROM payrollpayments pp INNER JOIN payrollemployeecontributions ec ON ec.employeeid = pp.employeeid
        INNER JOIN pay_contribution_type c ON c.Contribution_Type_ID = ec.contributionid
      WHERE pp.employeeid = pemployeeid AND YEAR(pp.salarydate) = YEAR(psalarydate) AND MONTH(pp.salarydate) = MONTH(psalarydate)
    UNION ALL
    SELECT d.deductionname, IF(ed.variation = 'PERCENTAGE', pp.basicsalary * ed.deductionamount / 100, ed.deductionamount)
      FROM payrollpayments pp INNER JOIN payrollemployeedeductions ed ON ed.employeeid = pp.employeeid
        INNER JOIN payrolldeductions d ON d.deductionid = ed.deductionid
      WHERE pp.employeeid = pemployeeid AND YEAR(pp.salarydate) = YEAR(psalarydate) AND MONTH(pp.salarydate) = MONTH(psalarydate)
    UNION ALL
    SELECT 'INCOME TAX', pp.incometax FROM payrollpayments pp WHERE pp.employeeid = pemployeeid AND YEAR(pp.salarydate) = YEAR(psalarydate) AND MONTH(pp.salarydate) = MONTH(psalarydate) AND pp.incometax > 0
    UNION ALL
    SELECT 'LOAN', pp.loans FROM payrollpayments pp WHERE pp.employeeid = pemployeeid AND YEAR(pp.salarydate) = YEAR(psalarydate) AND MONTH(pp.salarydate) = MONTH(psalarydate) AND pp.loans > 0
    UNION ALL
    SELECT 'SALARY ADVANCE', pp.SalaryAdvance FROM payrollpayments pp WHERE pp.employeeid = pemployeeid AND YEAR(pp.salarydate) = YEAR(psalarydate) AND MONTH(pp.salarydate) = MONTH(psalarydate) AND pp.SalaryAdvance > 0
  ) x;
END$$
DELIMITER ;
