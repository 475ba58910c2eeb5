DELIMITER //
CREATE PROCEDURE addyard(IN pName VARCHAR(150), IN pShippingagentID INT, IN pShipyard TINYINT)
BEGIN
  INSERT INTO companyyards (yardname, shippingagentID, ShipYard) VALUES (pName, pShippingagentID, pShipyard);
END
 //
DELIMITER ;
