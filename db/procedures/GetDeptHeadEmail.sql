DELIMITER $$
CREATE PROCEDURE GetDeptHeadEmail(IN p_DeptId INT)
BEGIN
  SELECT e.employeeemail FROM payrolldepts d INNER JOIN employees e ON e.employeeid = d.DeptHeadID WHERE d.deptid = p_DeptId;
END$$
DELIMITER ;
