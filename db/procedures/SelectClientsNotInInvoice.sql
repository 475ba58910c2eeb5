DELIMITER //
-- The Tax Free Clients list (clients.NotInInvoice, set by updateClientNotInInvoice, cleared by DeleteClientNotInInvoice).
CREATE PROCEDURE SelectClientsNotInInvoice()
BEGIN
  SELECT c.* FROM clients c
  WHERE c.NotInInvoice = 1
  ORDER BY c.clientname;
END //
DELIMITER ;
