DELIMITER //
CREATE PROCEDURE selectHouseItemsByBL(IN pbl VARCHAR(100))
BEGIN
  SELECT * FROM vwpackagemonitoring
  WHERE (HouseBillOfLading = pbl OR BillOfLading = pbl)
  ORDER BY ETA, HouseBillOfLading;
END //
DELIMITER ;
