DELIMITER //
CREATE PROCEDURE selectFreeHandItems()
BEGIN
  SELECT * FROM vwpackagemonitoring
  WHERE JobType = 'FREE HAND SHIPMENT' AND TrackingStatus NOT IN ('Delivered', 'Billed', 'PAID')
  ORDER BY ETA, HouseBillOfLading;
END //
DELIMITER ;
