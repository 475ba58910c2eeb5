DELIMITER //
CREATE PROCEDURE addMemoComment(IN pComment TEXT, IN pEmployeeID INT, IN pmemoID INT)
BEGIN
  INSERT INTO MemoComments (memoid, employeeid, Comment) VALUES (pmemoID, pEmployeeID, pComment);
END //
DELIMITER ;
