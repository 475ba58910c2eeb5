DELIMITER //
CREATE PROCEDURE CloseIssue(IN pIssueid INT, IN pClosedDate DATETIME, IN pClosedByID INT)
BEGIN
  UPDATE issues SET Resolved = 1, ClosedDate = pClosedDate, ClosedByID = pClosedByID WHERE Issueid = pIssueid;
END //
DELIMITER ;
