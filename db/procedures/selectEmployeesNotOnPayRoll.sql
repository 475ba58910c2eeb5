DELIMITER //
CREATE PROCEDURE selectEmployeesNotOnPayRoll()
BEGIN
  SELECT e.employeeid employeeId, e.employeename, e.employeelastname employeeLastName, e.employeemiddlename employeeMiddleName
  FROM employees e LEFT JOIN payrollbasicsalary s ON s.employeeid = e.employeeid
  WHERE s.employeeid IS NULL
  ORDER BY e.employeename, e.employeelastname;
END //
DELIMITER ;
