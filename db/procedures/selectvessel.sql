DELIMITER //
CREATE PROCEDURE selectvessel(IN pshipid INT)
BEGIN
  -- The vessels of one shipping line, with the line's name.
  SELECT v.vesselid, v.vesselname, v.shippinglineid, IFNULL(s.shippinglinename, '') shippinglinename, v.CallSign, v.HomePort, v.VesselType, v.Owner, v.ISPSLevel
  FROM vessels v LEFT JOIN shippinglines s ON s.shippinglineid = v.shippinglineid
  WHERE v.shippinglineid = pshipid
  ORDER BY v.vesselname;
END //
DELIMITER ;
