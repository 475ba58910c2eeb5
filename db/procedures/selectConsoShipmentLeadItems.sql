DELIMITER //
CREATE PROCEDURE selectConsoShipmentLeadItems()
BEGIN
  SELECT * FROM vwpackagemonitoring
  WHERE JobType = 'CONSOLIDATION' AND TrackingStatus NOT IN ('Delivered', 'Billed', 'PAID')
  ORDER BY ETA, HouseBillOfLading;
END //
DELIMITER ;
