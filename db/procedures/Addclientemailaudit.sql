DELIMITER //
-- An e-mail audit of a client (Email Audit, New): open until closed; the entry also starts the audit's history.
CREATE PROCEDURE Addclientemailaudit(IN pDetails VARCHAR(1000), IN pAuditDate DATETIME, IN PuserID INT, IN pDocumentID INT, IN pClientID INT, IN pPriorityID INT,
  IN pReference VARCHAR(150))
BEGIN
  INSERT INTO clientemailaudits (Details, AuditDate, UserID, DocumentID, ClientID, PriorityID, Reference)
  VALUES (IFNULL(pDetails, ''), IFNULL(pAuditDate, NOW()), PuserID, IFNULL(pDocumentID, 0), IFNULL(pClientID, 0), IFNULL(pPriorityID, 0), IFNULL(pReference, ''));
  INSERT INTO clientemailaudithistory (MailAuditID, Details, AuditDate, UserID, DocumentID, ClientID, PriorityID, Reference, ClosedByID, ClosedDate, Closed)
  SELECT MailAuditID, Details, AuditDate, UserID, DocumentID, ClientID, PriorityID, Reference, ClosedByID, ClosedDate, Closed FROM clientemailaudits
  WHERE MailAuditID = LAST_INSERT_ID();
END //
DELIMITER ;
