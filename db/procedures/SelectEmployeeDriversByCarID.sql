DELIMITER //
-- Drivers: the employees of the transport/driver departments.
CREATE PROCEDURE SelectEmployeeDriversByCarID()
BEGIN
  SELECT e.employeeid employeeId, e.employeename, e.employeeaddress, e.employeeemail, IFNULL(d.deptname, '') DeptName,
    e.employeelastname employeeLastName, e.employeemiddlename employeeMiddleName
  FROM employees e INNER JOIN payrolldepts d ON d.deptid = e.deptid
  WHERE d.deptname LIKE '%TRANSPORT%' OR d.deptname LIKE '%DRIV%'
  ORDER BY e.employeename, e.employeelastname;
END //
DELIMITER ;
