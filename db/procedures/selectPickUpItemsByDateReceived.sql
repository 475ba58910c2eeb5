DELIMITER //
CREATE PROCEDURE selectPickUpItemsByDateReceived(IN pdatefrom DATETIME, IN pdateto DATETIME)
BEGIN
  SELECT * FROM vwpackagemonitoring
  WHERE JobType = 'PICK UP' AND ETA BETWEEN DATE(pdatefrom) AND DATE(pdateto)
  ORDER BY ETA, HouseBillOfLading;
END //
DELIMITER ;
