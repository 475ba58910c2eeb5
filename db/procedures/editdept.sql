DELIMITER $$
CREATE PROCEDURE editdept(IN pdeptid INT, IN pdeptname VARCHAR(100), IN pEmpID INT)
BEGIN
  UPDATE payrolldepts SET deptname = pdeptname, DeptHeadID = IFNULL(pEmpID, 0) WHERE deptid = pdeptid;
END$$
DELIMITER ;
