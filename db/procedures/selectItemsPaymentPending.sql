DELIMITER //
CREATE PROCEDURE selectItemsPaymentPending()
BEGIN
  SELECT * FROM vwpackagemonitoring
  WHERE TrackingStatus = 'Billed'
  ORDER BY ETA, HouseBillOfLading;
END //
DELIMITER ;
