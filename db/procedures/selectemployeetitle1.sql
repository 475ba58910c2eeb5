DELIMITER $$
CREATE PROCEDURE selectemployeetitle1(IN pEmpId INT)
BEGIN
  SELECT e.employeename, e.employeetitle, e.Phone1, e.employeeemail FROM employees e WHERE e.employeeid = pEmpId;
END$$
DELIMITER ;
