DELIMITER //
CREATE PROCEDURE selectDemurrageShipment()
BEGIN
  SELECT v.*, m.ShippingLineId ShippinglineID
  FROM vwpackagemonitoring v INNER JOIN oceanmasters m ON m.oceanmasterid = v.OceanMasterId
  WHERE v.ETA < CURDATE() AND IFNULL(v.TrackingStatus, '') NOT IN ('Delivered', 'Billed', 'Cleared')
  ORDER BY v.ETA, v.HouseBillOfLading;
END //
DELIMITER ;
