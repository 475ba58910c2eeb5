DELIMITER //
CREATE PROCEDURE deleteoutsidetruck(IN poutsidetruckID INT)
BEGIN
  DELETE FROM outsidetrucks WHERE outsidetruckID = poutsidetruckID;
END //
DELIMITER ;
