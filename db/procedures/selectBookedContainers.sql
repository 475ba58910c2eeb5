DELIMITER //
-- Booking List: the containers of the log book's bookings not yet placed in a yard (addyardContainer places them).
CREATE PROCEDURE selectBookedContainers()
BEGIN
  SELECT sc.shipmentcontainerid containerid, sc.containerNumber, sc.containerStatus, sc.containertype, sc.grossWeight, sc.volume, sc.sealNumber Sealnumber,
    sc.LogID logID, l.Billoflading, l.logDate DateBooked, l.YardID, IFNULL(sa.shippingagentname, '') shippingagentname
  FROM shipmentcontainers sc
    INNER JOIN logbook l ON l.logID = sc.LogID
    LEFT JOIN companyyards y ON y.yardID = l.YardID
    LEFT JOIN shippingagents sa ON sa.shippingagentid = y.shippingagentID
  WHERE sc.LogID > 0 AND NOT EXISTS (SELECT 1 FROM yardcontainers yc WHERE yc.containerid = sc.shipmentcontainerid)
  ORDER BY l.logDate DESC, sc.containerNumber;
END //
DELIMITER ;
