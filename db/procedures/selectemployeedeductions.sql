DELIMITER $$
CREATE PROCEDURE selectemployeedeductions(IN pemployeeid INT)
BEGIN
  SELECT ed.employeeid, e.employeename, ed.deductionid, IFNULL(d.deductionname, '') deductionname, ed.deductionamount, ed.variation
  FROM payrollemployeedeductions ed INNER JOIN employees e ON e.employeeid = ed.employeeid LEFT JOIN payrolldeductions d ON d.deductionid = ed.deductionid
  WHERE ed.employeeid = pemployeeid ORDER BY d.deductionname;
END$$
DELIMITER ;
