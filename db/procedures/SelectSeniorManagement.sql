DELIMITER $$
CREATE PROCEDURE SelectSeniorManagement()
BEGIN
  SELECT DISTINCT e.employeeId, e.employeename, e.employeetitle EmployeeTitle, e.employeeLastName, e.employeeMiddleName
  FROM employees e INNER JOIN payrolldepts d ON d.DeptHeadID = e.employeeid
  WHERE e.status <> 'INACTIVE' ORDER BY e.employeename;
END$$
DELIMITER ;
