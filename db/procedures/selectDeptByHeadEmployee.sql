DELIMITER $$
CREATE PROCEDURE selectDeptByHeadEmployee(IN pEmployeeID INT, IN pDeptID INT)
BEGIN
  SELECT deptid, deptname, DeptHeadID FROM payrolldepts WHERE DeptHeadID = pEmployeeID AND (IFNULL(pDeptID, 0) = 0 OR deptid = pDeptID);
END$$
DELIMITER ;
