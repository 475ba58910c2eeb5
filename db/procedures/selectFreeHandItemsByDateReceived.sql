DELIMITER //
CREATE PROCEDURE selectFreeHandItemsByDateReceived(IN pdatefrom DATETIME, IN pdateto DATETIME)
BEGIN
  SELECT * FROM vwpackagemonitoring
  WHERE JobType = 'FREE HAND SHIPMENT' AND ETA BETWEEN DATE(pdatefrom) AND DATE(pdateto)
  ORDER BY ETA, HouseBillOfLading;
END //
DELIMITER ;
