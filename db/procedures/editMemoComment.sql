DELIMITER //
CREATE PROCEDURE editMemoComment(IN pComment TEXT, IN pEmployeeID INT, IN pmemoID INT, IN pCommentID INT)
BEGIN
  UPDATE MemoComments SET Comment = pComment WHERE memoCommentid = pCommentID AND employeeid = pEmployeeID AND memoid = pmemoID;
END //
DELIMITER ;
