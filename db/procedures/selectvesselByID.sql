DELIMITER //
CREATE PROCEDURE selectvesselByID(IN pvesselID INT)
BEGIN
  SELECT v.vesselid, v.vesselname, v.shippinglineid, IFNULL(s.shippinglinename, '') shippinglineName,
    v.CallSign, v.HomePort, v.VesselType, v.Owner, v.ISPSLevel
  FROM vessels v LEFT JOIN shippinglines s ON s.shippinglineid = v.shippinglineid
  WHERE v.vesselid = pvesselID;
END //
DELIMITER ;
