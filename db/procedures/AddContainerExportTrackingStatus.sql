DELIMITER //
-- Keeps a status typed in a Shipping Activities update for the status list (trackingexportcontainerstatus), once.
CREATE PROCEDURE AddContainerExportTrackingStatus(IN pTrackingStatus VARCHAR(50))
BEGIN
  IF IFNULL(pTrackingStatus, '') <> '' THEN
    INSERT IGNORE INTO trackingexportcontainerstatus (ContainerStatus) VALUES (pTrackingStatus);
  END IF;
END //
DELIMITER ;
