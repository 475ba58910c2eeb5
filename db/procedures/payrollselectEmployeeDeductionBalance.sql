DELIMITER $$
CREATE PROCEDURE payrollselectEmployeeDeductionBalance(IN pemployeeid INT)
BEGIN
  SELECT ed.employeeid, IFNULL((SELECT SUM(c.claimamount) FROM payroll_claims c WHERE c.employeeid = ed.employeeid AND c.deductionid = ed.deductionid), 0) totalclaims,
    ed.deductionid, IFNULL(d.deductionname, '') deductionname,
    IFNULL((SELECT SUM(IF(ed.variation = 'PERCENTAGE', pp.basicsalary * ed.deductionamount / 100, ed.deductionamount)) FROM payrollpayments pp WHERE pp.employeeid = ed.employeeid), 0) totaldeductions
  FROM payrollemployeedeductions ed LEFT JOIN payrolldeductions d ON d.deductionid = ed.deductionid
  WHERE ed.employeeid = pemployeeid ORDER BY d.deductionname;
END$$
DELIMITER ;
