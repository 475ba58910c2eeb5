DELIMITER //
CREATE PROCEDURE editoutsidetruck(IN poutsidetruckID INT, IN pregistrationNo VARCHAR(50), IN pOwnerid INT, IN pinuse TINYINT)
BEGIN
  UPDATE outsidetrucks SET registrationNo = pregistrationNo, OwnerID = pOwnerid, inuse = IFNULL(pinuse, 0)
  WHERE outsidetruckID = poutsidetruckID;
END //
DELIMITER ;
