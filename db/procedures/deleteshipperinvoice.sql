DELIMITER //
-- Removes a shipper invoice and its lines (the screens delete only invoices with nothing paid). shipperinvoicedetail.vb
-- calls it with pshipperinvoicedetailid, from no screen; its callers that screens reach pass the invoice id.
CREATE PROCEDURE deleteshipperinvoice(IN pinvoiceid INT)
BEGIN
  DELETE FROM shipperinvoicedetails WHERE invoiceid = pinvoiceid;
  DELETE FROM shipperinvoices WHERE shipperinvoiceid = pinvoiceid;
END //
DELIMITER ;
