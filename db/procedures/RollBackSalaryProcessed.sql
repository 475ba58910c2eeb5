DELIMITER $$
-- Takes back an employee's processed salary of the month (not yet closed), with what it wrote to the books (SAL-<salaryid>,
-- see ProcessEmployeeSalary).
CREATE PROCEDURE RollBackSalaryProcessed(IN pSalDate DATE, IN pemployeeid INT, IN puserid INT)
BEGIN
  DECLARE vSalID INT;
  SELECT MIN(salaryid) INTO vSalID FROM payrollpayments WHERE employeeid = pemployeeid AND YEAR(salarydate) = YEAR(pSalDate) AND MONTH(salarydate) = MONTH(pSalDate) AND Closed = 0;
  CALL unpostTransactions(CONCAT('SAL-', vSalID));
  DELETE FROM payroll_loanpayments WHERE employeeid = pemployeeid AND paymentmode = 'SALARY' AND YEAR(datepaid) = YEAR(pSalDate) AND MONTH(datepaid) = MONTH(pSalDate);
  UPDATE payroll_salaryadvances a INNER JOIN payrollpayments p ON p.employeeid = a.employeeid AND YEAR(p.salarydate) = YEAR(pSalDate) AND MONTH(p.salarydate) = MONTH(pSalDate)
    SET a.SalaryAdvancepaid = 0 WHERE a.employeeid = pemployeeid AND p.SalaryAdvance > 0;
  DELETE FROM payrollpayments WHERE employeeid = pemployeeid AND YEAR(salarydate) = YEAR(pSalDate) AND MONTH(salarydate) = MONTH(pSalDate) AND Closed = 0;
END$$
DELIMITER ;
