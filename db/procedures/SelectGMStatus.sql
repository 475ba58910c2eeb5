DELIMITER $$
CREATE PROCEDURE SelectGMStatus()
BEGIN
  SELECT e.employeeId, e.status EmployeeStatus FROM employees e INNER JOIN users u ON u.employeeid = e.employeeid WHERE u.GM = 1 LIMIT 1;
END$$
DELIMITER ;
