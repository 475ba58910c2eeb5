DELIMITER //
CREATE PROCEDURE saveMemoDept(IN pmemoID INT, IN pDeptID INT)
BEGIN
  INSERT INTO memodepts (memoid, deptid) VALUES (pmemoID, pDeptID);
END //
DELIMITER ;
