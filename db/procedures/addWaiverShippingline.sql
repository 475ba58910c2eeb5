DELIMITER //
CREATE PROCEDURE addWaiverShippingline(IN pShipline VARCHAR(150))
BEGIN
  IF NOT EXISTS (SELECT 1 FROM waivershippinglines WHERE shippinglinename = pShipline) THEN
    INSERT INTO waivershippinglines (shippinglinename) VALUES (pShipline);
  END IF;
END //
DELIMITER ;
