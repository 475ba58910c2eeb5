DELIMITER //
CREATE PROCEDURE deleteFreightSetup(IN pFreightSetupID INT)
BEGIN
  DELETE FROM freightsetup WHERE FreightSetupID = pFreightSetupID;
END //
DELIMITER ;
