DELIMITER //
CREATE PROCEDURE CorrectshipmentcontainerNo(IN pMasterID INT)
BEGIN
  -- The master's number of units set to the containers its containers screen holds.
  UPDATE oceanmasters SET NoOfUnits = (SELECT COUNT(*) FROM shipmentcontainers WHERE oceanmasterid = pMasterID) WHERE oceanmasterid = pMasterID;
END //
DELIMITER ;
