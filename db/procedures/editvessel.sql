DELIMITER //
CREATE PROCEDURE editvessel(IN pvesselid INT, IN pname VARCHAR(150), IN pshippinglineid INT, IN pCallSign VARCHAR(50), IN pHomePort VARCHAR(100), IN pVesselType VARCHAR(100), IN pOwner VARCHAR(150), IN pISPSLevel VARCHAR(20))
BEGIN
  UPDATE vessels SET vesselname = pname, shippinglineid = pshippinglineid, CallSign = pCallSign, HomePort = pHomePort,
    VesselType = pVesselType, Owner = pOwner, ISPSLevel = pISPSLevel
  WHERE vesselid = pvesselid;
END //
DELIMITER ;
