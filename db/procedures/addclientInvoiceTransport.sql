DELIMITER //
-- A new transport invoice of a client's trip; its lines and amount follow on Save. Transport invoices are client
-- invoices of InvoiceType TRANSPORT raised on a log book trip (logID); they reach the books as every invoice does
-- (postClientInvoice).
CREATE PROCEDURE addclientInvoiceTransport(IN plogID INT, IN puserid INT, IN pClientID INT, IN pExport TINYINT, OUT pinvoicenumber VARCHAR(50), OUT pinvoiceid INT)
BEGIN
  INSERT INTO clientinvoices (logID, clientid, userid, InvoiceType) VALUES (plogID, pClientID, puserid, 'TRANSPORT');
  SET pinvoiceid = LAST_INSERT_ID();
  SET pinvoicenumber = CONCAT('INV', LPAD(pinvoiceid, 6, '0'));
  UPDATE clientinvoices SET invoicenumber = pinvoicenumber WHERE clientinvoiceid = pinvoiceid;
END //
DELIMITER ;
