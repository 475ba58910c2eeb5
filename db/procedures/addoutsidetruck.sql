DELIMITER //
CREATE PROCEDURE addoutsidetruck(IN pregistrationNo VARCHAR(50), IN pOwnerID INT, IN pinuse TINYINT(1))
BEGIN
  INSERT INTO outsidetrucks (registrationNo, OwnerID, inuse) VALUES (UPPER(pregistrationNo), pOwnerID, pinuse);
END //
DELIMITER ;
