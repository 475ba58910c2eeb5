DELIMITER //
CREATE PROCEDURE selectMemoDept(IN pMemoID INT)
BEGIN
  SELECT deptid deptID FROM memodepts WHERE memoid = pMemoID
  UNION
  SELECT DISTINCT e.deptid FROM memostaff s JOIN employees e ON e.employeeid = s.employeeid WHERE s.memoid = pMemoID;
END //
DELIMITER ;
