DELIMITER //
CREATE PROCEDURE selectPendingFreightCharges()
BEGIN
  SELECT * FROM vwpackagemonitoring
  WHERE JobType = 'FREE HAND SHIPMENT' AND TrackingStatus <> 'CONSOL CHARGES PAID'
  ORDER BY ETA, HouseBillOfLading;
END //
DELIMITER ;
