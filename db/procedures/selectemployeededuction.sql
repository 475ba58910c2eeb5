DELIMITER $$
CREATE PROCEDURE selectemployeededuction()
BEGIN
  SELECT ed.employeeid, e.employeename, ed.deductionid, IFNULL(d.deductionname, '') deductionname, ed.deductionamount
  FROM payrollemployeedeductions ed INNER JOIN employees e ON e.employeeid = ed.employeeid LEFT JOIN payrolldeductions d ON d.deductionid = ed.deductionid
  ORDER BY e.employeename, d.deductionname;
END$$
DELIMITER ;
