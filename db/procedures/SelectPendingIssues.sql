DELIMITER //
CREATE PROCEDURE SelectPendingIssues(IN pUserID INT)
BEGIN
  -- The issues the user entered that are not resolved yet.
  SELECT COUNT(*) NoOfIssues FROM issues WHERE UserID = pUserID AND Resolved = 0;
END //
DELIMITER ;
