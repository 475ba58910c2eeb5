DELIMITER //
CREATE PROCEDURE LoadMemoComments(IN pmemoID INT)
BEGIN
  SELECT c.memoCommentid CommentID, IFNULL(c.Comment, '') Comment, c.CommentDate, c.employeeid EmployeeID, c.memoid memoID,
    IFNULL(e.employeename, '') EmployeeName, IFNULL(e.employeemiddlename, '') EmployeeMiddleName,
    IFNULL(e.employeelastname, '') EmployeeLastName, IFNULL(e.employeetitle, '') Employeetitle
  FROM MemoComments c LEFT JOIN employees e ON e.employeeid = c.employeeid
  WHERE c.memoid = pmemoID
  ORDER BY c.CommentDate, c.memoCommentid;
END //
DELIMITER ;
