DELIMITER //
-- Tax Free Clients, Add to List: the client joins the list.
CREATE PROCEDURE updateClientNotInInvoice(IN pClientID INT)
BEGIN
  UPDATE clients SET NotInInvoice = 1 WHERE ClientId = pClientID;
END //
DELIMITER ;
