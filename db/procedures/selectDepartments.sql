DELIMITER $$
CREATE PROCEDURE selectDepartments()
BEGIN
  SELECT d.deptid, d.deptname, d.DeptHeadID, IFNULL(e.employeename, '') employeename,
         IFNULL(e.employeelastname, '') employeeLastName, IFNULL(e.employeemiddlename, '') EmployeeMiddleName
  FROM payrolldepts d LEFT JOIN employees e ON e.employeeid = d.DeptHeadID
  ORDER BY d.deptname;
END$$
DELIMITER ;
