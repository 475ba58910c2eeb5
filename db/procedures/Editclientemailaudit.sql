DELIMITER //
-- An update of an e-mail audit (Email Audit, Edit); the update is added to the audit's history.
CREATE PROCEDURE Editclientemailaudit(IN PMailAuditID INT, IN PDetails VARCHAR(1000), IN pAuditDate DATETIME, IN PuserID INT, IN pDocumentID INT, IN pClientID INT,
  IN pReference VARCHAR(150), IN pPriorityID INT)
BEGIN
  UPDATE clientemailaudits SET Details = IFNULL(PDetails, ''), AuditDate = IFNULL(pAuditDate, AuditDate), UserID = PuserID,
    DocumentID = IF(IFNULL(pDocumentID, 0) = 0, DocumentID, pDocumentID), ClientID = IF(IFNULL(pClientID, 0) = 0, ClientID, pClientID),
    Reference = IFNULL(pReference, ''), PriorityID = IF(IFNULL(pPriorityID, 0) = 0, PriorityID, pPriorityID)
  WHERE MailAuditID = PMailAuditID;
  INSERT INTO clientemailaudithistory (MailAuditID, Details, AuditDate, UserID, DocumentID, ClientID, PriorityID, Reference, ClosedByID, ClosedDate, Closed)
  SELECT MailAuditID, Details, AuditDate, UserID, DocumentID, ClientID, PriorityID, Reference, ClosedByID, ClosedDate, Closed FROM clientemailaudits
  WHERE MailAuditID = PMailAuditID;
END //
DELIMITER ;
