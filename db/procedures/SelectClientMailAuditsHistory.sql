DELIMITER //
-- Each entry, update and closing of an e-mail audit, oldest first (Email Audit, history of the audit picked).
CREATE PROCEDURE SelectClientMailAuditsHistory(IN pMailAuditID INT)
BEGIN
  SELECT a.MailAuditID, a.AuditDate, a.Details, a.UserID Userid, IFNULL(u.fullname, '') fullname, IFNULL(e.employeeid, 0) EnteredByID,
    IFNULL(e.employeename, '') EnteredByName, IFNULL(e.employeelastname, '') EnteredByLName, IFNULL(e.deptid, 0) DeptID, IFNULL(d.deptname, '') deptname,
    a.DocumentID IssueTypeID, IFNULL(it.issuetype, '') IssueType, a.ClientID, IFNULL(c.clientname, '') ClientName, a.PriorityID, IFNULL(p.priorityname, '') PriorityName,
    a.ClosedByID, IFNULL(ce.employeename, '') ClosedByName, IFNULL(ce.employeelastname, '') ClosedByLName, a.ClosedDate, a.Closed, a.Reference
  FROM clientemailaudithistory a
    LEFT JOIN users u ON u.userid = a.UserID
    LEFT JOIN employees e ON e.employeeid = u.employeeid
    LEFT JOIN payrolldepts d ON d.deptid = e.deptid
    LEFT JOIN issuetypes it ON it.issuetypeid = a.DocumentID
    LEFT JOIN clients c ON c.ClientId = a.ClientID
    LEFT JOIN priorities p ON p.priorityid = a.PriorityID
    LEFT JOIN employees ce ON ce.employeeid = a.ClosedByID
  WHERE a.MailAuditID = pMailAuditID
  ORDER BY a.HistoryID;
END //
DELIMITER ;
