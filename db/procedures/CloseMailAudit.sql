DELIMITER //
-- Closes an e-mail audit (Email Audit, Close): it leaves the open list and the closing is added to its history.
CREATE PROCEDURE CloseMailAudit(IN pMailAuditID INT, IN pClosedDate DATETIME, IN pClosedByID INT)
BEGIN
  UPDATE clientemailaudits SET Closed = 1, ClosedDate = IFNULL(pClosedDate, NOW()), ClosedByID = IFNULL(pClosedByID, 0) WHERE MailAuditID = pMailAuditID;
  INSERT INTO clientemailaudithistory (MailAuditID, Details, AuditDate, UserID, DocumentID, ClientID, PriorityID, Reference, ClosedByID, ClosedDate, Closed)
  SELECT MailAuditID, Details, AuditDate, UserID, DocumentID, ClientID, PriorityID, Reference, ClosedByID, ClosedDate, Closed FROM clientemailaudits
  WHERE MailAuditID = pMailAuditID;
END //
DELIMITER ;
