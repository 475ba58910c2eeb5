DELIMITER //
CREATE PROCEDURE adddebitNoteInvoice(IN pinvoiceid INT, IN pdebitNoteid INT)
BEGIN
  INSERT INTO debitnoteinvoices (debitnoteid, invoiceid) VALUES (pdebitNoteid, pinvoiceid);
END //
DELIMITER ;
