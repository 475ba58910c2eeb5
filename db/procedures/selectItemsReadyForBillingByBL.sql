DELIMITER //
CREATE PROCEDURE selectItemsReadyForBillingByBL(IN pbl VARCHAR(100))
BEGIN
  SELECT * FROM vwpackagemonitoring
  WHERE (HouseBillOfLading = pbl OR BillOfLading = pbl) AND TrackingStatus IN ('Files Received', 'Dispatched', 'Delivered')
  ORDER BY ETA, HouseBillOfLading;
END //
DELIMITER ;
