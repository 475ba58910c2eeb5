DELIMITER //
CREATE PROCEDURE addCreditNote(IN pinvoiceId INT, IN phouseid INT, IN pclientid INT, IN puserid INT, OUT pinvoicenumber VARCHAR(50), OUT pCreditNoteId INT)
BEGIN
  INSERT INTO creditnotes (invoiceid, houseid, clientid, userid) VALUES (pinvoiceId, phouseid, pclientid, puserid);
  SET pCreditNoteId = LAST_INSERT_ID();
  SET pinvoicenumber = CONCAT('CN', LPAD(pCreditNoteId, 6, '0'));
  UPDATE creditnotes SET creditnotenumber = pinvoicenumber WHERE CreditNoteId = pCreditNoteId;
END //
DELIMITER ;
