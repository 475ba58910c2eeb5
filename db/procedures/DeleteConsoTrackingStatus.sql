DELIMITER //
-- Track Conso Shipment, free hand page, Del ticked: the status picked leaves the list of conso tracking statuses;
-- unticked, it is offered again.
CREATE PROCEDURE DeleteConsoTrackingStatus(IN pTrackingStatus VARCHAR(100), IN pDel TINYINT(1))
BEGIN
  IF IFNULL(pDel, 0) = 1 THEN
    DELETE FROM trackingConsoStatus WHERE trackingStatus = UPPER(TRIM(pTrackingStatus));
  ELSE
    CALL AddConsoTrackingStatus(pTrackingStatus);
  END IF;
END //
DELIMITER ;
