DELIMITER //
CREATE PROCEDURE memoseen(IN pmemoid INT, IN pEmployeeID INT)
BEGIN
  UPDATE memostaff SET Seen = 1 WHERE memoid = pmemoid AND employeeid = pEmployeeID;
END //
DELIMITER ;
