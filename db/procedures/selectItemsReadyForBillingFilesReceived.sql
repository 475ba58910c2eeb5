DELIMITER //
CREATE PROCEDURE selectItemsReadyForBillingFilesReceived()
BEGIN
  SELECT * FROM vwpackagemonitoring
  WHERE TrackingStatus = 'Files Received'
  ORDER BY ETA, HouseBillOfLading;
END //
DELIMITER ;
