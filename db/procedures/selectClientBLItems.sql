DELIMITER //
CREATE PROCEDURE selectClientBLItems(IN pclientid INT)
BEGIN
  SELECT * FROM vwpackagemonitoring
  WHERE clientid = pclientid
  ORDER BY ETA DESC, HouseBillOfLading;
END //
DELIMITER ;
