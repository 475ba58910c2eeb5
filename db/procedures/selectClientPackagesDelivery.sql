DELIMITER //
CREATE PROCEDURE selectClientPackagesDelivery(IN pemployeeid INT)
BEGIN
  SELECT * FROM vwpackagemonitoring
  WHERE TrackingStatus = 'Delivery' AND (pemployeeid = 0 OR employeeid = pemployeeid)
  ORDER BY ETA, HouseBillOfLading;
END //
DELIMITER ;
