DELIMITER //
CREATE PROCEDURE rptIssues(IN pnorrarixID INT)
BEGIN
  SELECT IFNULL(it.issuetype, '') IssueType, i.IssueDetail, IFNULL(oe.employeename, '') ReportedBy, IFNULL(c.clientname, '') clientname,
    IFNULL(n.JobDescription, '') JobDescription, IFNULL(n.HouseBillOfLading, '') Housebilloflading, i.IssueDate, IF(i.Resolved = 1, 'YES', 'NO') Closed,
    IFNULL(u.fullname, '') fullname
  FROM issues i
    LEFT JOIN users u ON u.userid = i.UserID
    LEFT JOIN employees oe ON oe.employeeid = i.OpenedByID
    LEFT JOIN issuetypes it ON it.issuetypeid = i.IssueTypeID
    LEFT JOIN norrarix n ON n.norrarixid = i.norrarixID
    LEFT JOIN clients c ON c.ClientId = n.clientid
  WHERE i.norrarixID = pnorrarixID
  ORDER BY i.IssueDate DESC;
END //
DELIMITER ;
