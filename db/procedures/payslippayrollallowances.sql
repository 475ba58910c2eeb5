DELIMITER $$
CREATE PROCEDURE payslippayrollallowances(IN pemployeeid INT, IN psalarydate DATE)
BEGIN
  SELECT a.allowancename, ea.allowanceamount
  FROM payrollemployeeallowances ea INNER JOIN payrollallowances a ON a.allowanceid = ea.allowanceid
  WHERE ea.employeeid = pemployeeid AND ea.allowancestatus = 'ACTIVE'
    AND EXISTS (SELECT 1 FROM payrollpayments pp WHERE pp.employeeid = pemployeeid AND YEAR(pp.salarydate) = YEAR(psalarydate) AND MONTH(pp.salarydate) = MONTH(psalarydate))
  ORDER BY a.allowancename;
END$$
DELIMITER ;
