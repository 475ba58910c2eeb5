DELIMITER //
CREATE PROCEDURE EditMemoDept(IN pmemoID INT, IN pDeptID INT)
BEGIN
  DELETE FROM memostaff WHERE memoid = pmemoID;
  IF NOT EXISTS (SELECT 1 FROM memodepts WHERE memoid = pmemoID AND deptid = pDeptID) THEN
    INSERT INTO memodepts (memoid, deptid) VALUES (pmemoID, pDeptID);
  END IF;
END //
DELIMITER ;
