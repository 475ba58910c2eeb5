DELIMITER $$
CREATE PROCEDURE SelectDeptHeadStatus(IN pDeptID INT)
BEGIN
  SELECT e.employeeId, e.status EmployeeStatus
  FROM payrolldepts d INNER JOIN employees e ON e.employeeid = d.DeptHeadID WHERE d.deptid = pDeptID;
END$$
DELIMITER ;
