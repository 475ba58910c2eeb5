DELIMITER //
CREATE PROCEDURE SelectClientsNotInInvoice()
BEGIN
  SELECT c.* FROM clients c
  WHERE NOT EXISTS (SELECT 1 FROM clientinvoices ci WHERE ci.clientid = c.ClientId)
  ORDER BY c.clientname;
END //
DELIMITER ;
