DELIMITER //
CREATE PROCEDURE addshippingline(IN pname VARCHAR(150), IN paddress VARCHAR(255), IN pcity VARCHAR(100), IN pemail VARCHAR(150), IN pphone VARCHAR(100), IN ppostcode VARCHAR(50), IN pcarriercode VARCHAR(50), IN pcountry VARCHAR(100), IN pCarrierType VARCHAR(20), IN pUserID INT)
BEGIN
  INSERT INTO shippinglines (shippinglinename, shippinglineaddress, shippinglinecity, shippinglineemail, shippinglinephone, shippinglinepostcode, shippinglinecarriercode, shippinglinecountry, CarrierType, UserID)
  VALUES (pname, paddress, pcity, pemail, pphone, ppostcode, pcarriercode, pcountry, IF(IFNULL(pCarrierType, '') = '', 'Shipline', pCarrierType), pUserID);
END //
DELIMITER ;
