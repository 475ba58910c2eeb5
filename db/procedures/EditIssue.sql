DELIMITER //
CREATE PROCEDURE EditIssue(IN PIssueID INT, IN PIssuedetail VARCHAR(1000), IN PIssuedate DATETIME, IN PuserID INT, IN PIssueTypeID INT,
  IN pnorrarixID INT, IN pPriorityID INT, IN pPersonal TINYINT)
BEGIN
  UPDATE issues SET IssueDetail = PIssuedetail, IssueDate = PIssuedate, UserID = PuserID, IssueTypeID = PIssueTypeID,
    norrarixID = pnorrarixID, PriorityID = pPriorityID, Personal = pPersonal
  WHERE Issueid = PIssueID;
END //
DELIMITER ;
