DELIMITER //
CREATE PROCEDURE addvessel(IN pname VARCHAR(150), IN pshippinglineid INT, IN pCallSign VARCHAR(50), IN pHomePort VARCHAR(100), IN pVesselType VARCHAR(100), IN pOwner VARCHAR(150), IN pISPSLevel VARCHAR(20))
BEGIN
  INSERT INTO vessels (vesselname, shippinglineid, CallSign, HomePort, VesselType, Owner, ISPSLevel)
  VALUES (pname, pshippinglineid, pCallSign, pHomePort, pVesselType, pOwner, pISPSLevel);
END //
DELIMITER ;
