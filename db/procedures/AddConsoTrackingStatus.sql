DELIMITER //
-- Track Conso Shipment, free hand and pick-up saves: the status saved joins the list of consolidation tracking
-- statuses (trackingConsoStatus), once.
CREATE PROCEDURE AddConsoTrackingStatus(IN pTrackingStatus VARCHAR(100))
BEGIN
  IF TRIM(IFNULL(pTrackingStatus, '')) <> '' THEN
    INSERT IGNORE INTO trackingConsoStatus (trackingStatus) VALUES (UPPER(TRIM(pTrackingStatus)));
  END IF;
END //
DELIMITER ;
