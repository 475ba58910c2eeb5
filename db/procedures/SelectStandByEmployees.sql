DELIMITER $$
CREATE PROCEDURE SelectStandByEmployees()
BEGIN
  SELECT e.employeename employeeName, e.employeeLastName, e.employeeMiddleName, e.LocationStatus, e.status EmployeeStatus
  FROM employees e WHERE e.status <> 'INACTIVE' AND e.LocationStatus <> 'ON DUTY' ORDER BY e.employeename;
END$$
DELIMITER ;
