DELIMITER //
CREATE PROCEDURE selectTransportItems()
BEGIN
  SELECT v.*, v.clientid clientID, b.datedutypaid
  FROM vwpackagemonitoring v
    INNER JOIN trackingboe b ON b.norrarixid = v.norrarixid AND b.datedutypaid IS NOT NULL
    LEFT JOIN trackingrelease r ON r.norrarixid = v.norrarixid
  WHERE IFNULL(r.delivered, 0) = 0
  ORDER BY v.ETA, v.HouseBillOfLading;
END //
DELIMITER ;
