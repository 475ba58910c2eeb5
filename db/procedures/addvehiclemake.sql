DELIMITER //
CREATE PROCEDURE addvehiclemake(IN pvehiclemake VARCHAR(100))
BEGIN
  INSERT INTO vehiclenames (vehiclename) VALUES (pvehiclemake);
END
 //
DELIMITER ;
