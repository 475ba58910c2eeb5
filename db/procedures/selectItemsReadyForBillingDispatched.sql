DELIMITER //
CREATE PROCEDURE selectItemsReadyForBillingDispatched()
BEGIN
  SELECT * FROM vwpackagemonitoring
  WHERE TrackingStatus = 'Dispatched'
  ORDER BY ETA, HouseBillOfLading;
END //
DELIMITER ;
