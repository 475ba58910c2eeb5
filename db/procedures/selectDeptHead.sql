DELIMITER //
-- The head of a department (payroll departments) who signs its letters, e.g. the delivery order letter.
CREATE PROCEDURE selectDeptHead(IN pDeptId INT)
BEGIN
  SELECT d.deptname, IFNULL(e.employeelastname, '') EmployeeLastName, IFNULL(e.employeemiddlename, '') EmployeeMiddleName,
    IFNULL(e.employeename, '') employeename, d.DeptHeadID, IFNULL(e.employeetitle, '') employeetitle
  FROM payrolldepts d LEFT JOIN employees e ON e.employeeid = d.DeptHeadID
  WHERE d.deptid = pDeptId;
END //
DELIMITER ;
