DELIMITER //
CREATE PROCEDURE edityard(IN pyardid INT, IN pName VARCHAR(150), IN pShipyard TINYINT, IN pShippingagentID INT)
BEGIN
  UPDATE companyyards SET yardname = pName, ShipYard = pShipyard, shippingagentID = pShippingagentID WHERE yardID = pyardid;
END
 //
DELIMITER ;
