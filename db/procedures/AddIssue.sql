DELIMITER //
CREATE PROCEDURE AddIssue(IN PIssuedetail VARCHAR(1000), IN PIssueDate DATETIME, IN PuserID INT, IN PIssueTypeID INT, IN pnorrarixID INT,
  IN pPriorityID INT, IN pOpenedByID INT, IN pPersonal TINYINT)
BEGIN
  INSERT INTO issues (IssueDetail, IssueDate, UserID, IssueTypeID, norrarixID, PriorityID, OpenedByID, Personal)
  VALUES (PIssuedetail, PIssueDate, PuserID, PIssueTypeID, pnorrarixID, pPriorityID, pOpenedByID, pPersonal);
END //
DELIMITER ;
