DELIMITER //
CREATE PROCEDURE UpdateClientShippinglineFreeDays(IN pFreedays INT, IN pClientID INT, IN pShipLineID INT)
BEGIN
  -- The demurrage free days a shipping line grants a client: set on the masters of that line that carry the client's houses.
  UPDATE oceanmasters m JOIN norrarix n ON n.oceanmasterid = m.oceanmasterid
  SET m.FreeDays = IFNULL(pFreedays, 0)
  WHERE n.clientid = pClientID AND m.ShippingLineId = pShipLineID;
END //
DELIMITER ;
