DELIMITER //
-- Tax Free Clients, Delete from List: the client leaves the list (the client itself stays).
CREATE PROCEDURE DeleteClientNotInInvoice(IN pClientID INT)
BEGIN
  UPDATE clients SET NotInInvoice = 0 WHERE ClientId = pClientID;
END //
DELIMITER ;
