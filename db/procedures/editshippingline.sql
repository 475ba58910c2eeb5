DELIMITER //
CREATE PROCEDURE editshippingline(IN pshippinglineid INT, IN pname VARCHAR(150), IN paddress VARCHAR(255), IN pcity VARCHAR(100), IN pemail VARCHAR(150), IN pphone VARCHAR(100), IN ppostcode VARCHAR(50), IN pcarriercode VARCHAR(50), IN pcountry VARCHAR(100), IN pCarrierType VARCHAR(20))
BEGIN
  UPDATE shippinglines SET shippinglinename = pname, shippinglineaddress = paddress, shippinglinecity = pcity, shippinglineemail = pemail,
    shippinglinephone = pphone, shippinglinepostcode = ppostcode, shippinglinecarriercode = pcarriercode, shippinglinecountry = pcountry,
    CarrierType = IF(IFNULL(pCarrierType, '') = '', CarrierType, pCarrierType)
  WHERE shippinglineid = pshippinglineid;
END //
DELIMITER ;
