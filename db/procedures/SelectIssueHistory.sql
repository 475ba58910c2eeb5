DELIMITER //
-- The issues of the shipment (house) of issue pIssueID, newest first.
CREATE PROCEDURE SelectIssueHistory(IN pIssueID INT)
BEGIN
  SELECT i.Issueid, i.IssueDetail, i.IssueDate Issuedate, i.UserID Userid, IFNULL(u.fullname, '') fullname,
    i.ClosedByID, IFNULL(ce.employeename, '') ClosedByName, IFNULL(ce.employeelastname, '') ClosedByLName,
    i.OpenedByID, IFNULL(oe.employeename, '') OpenedByName, IFNULL(oe.employeelastname, '') OpenedByLName, IFNULL(oe.deptid, 0) deptid,
    i.IssueTypeID, IFNULL(it.issuetype, '') IssueType, i.norrarixID, IFNULL(c.clientname, '') ClientName, IFNULL(n.HouseBillOfLading, '') Housebilloflading,
    IFNULL(om.Direction, '') Direction, IFNULL(om.JobType, '') JobType, i.PriorityID, IFNULL(p.priorityname, '') PriorityName, i.ClosedDate, i.Personal
  FROM issues i
    LEFT JOIN users u ON u.userid = i.UserID
    LEFT JOIN employees ce ON ce.employeeid = i.ClosedByID
    LEFT JOIN employees oe ON oe.employeeid = i.OpenedByID
    LEFT JOIN issuetypes it ON it.issuetypeid = i.IssueTypeID
    LEFT JOIN norrarix n ON n.norrarixid = i.norrarixID
    LEFT JOIN oceanmasters om ON om.oceanmasterid = n.oceanmasterid
    LEFT JOIN clients c ON c.ClientId = n.clientid
    LEFT JOIN priorities p ON p.priorityid = i.PriorityID
  WHERE i.norrarixID = (SELECT x.norrarixID FROM issues x WHERE x.Issueid = pIssueID)
  ORDER BY i.IssueDate DESC;
END //
DELIMITER ;
