DELIMITER $$
CREATE PROCEDURE selectemployeetotalclaim()
BEGIN
  SELECT c.employeeid, e.employeename, SUM(c.claimamount) balance
  FROM payroll_claims c INNER JOIN employees e ON e.employeeid = c.employeeid GROUP BY c.employeeid, e.employeename ORDER BY e.employeename;
END$$
DELIMITER ;
