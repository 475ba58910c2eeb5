DELIMITER $$
-- A department with its head (0: none yet), listed by selectDepartments.
CREATE PROCEDURE adddept(IN pdeptname VARCHAR(100), IN pEmpID INT)
BEGIN
  INSERT INTO payrolldepts (deptname, DeptHeadID) VALUES (pdeptname, IFNULL(pEmpID, 0));
END$$
DELIMITER ;
