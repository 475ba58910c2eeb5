DELIMITER //
-- Export Permit: a yard container put on the permit. pYardType (the yard's shipping agent), pClientID and pLogID are the
-- container's own and stay as they are.
CREATE PROCEDURE AddPermitContainer(IN pyardContainerID INT, IN pYardType VARCHAR(150), IN pExportPermitID INT, IN pContainerID INT, IN pClientID INT, IN pLogID INT)
BEGIN
  UPDATE yardcontainers SET ExportPermitID = pExportPermitID WHERE yardContainerID = pyardContainerID;
END //
DELIMITER ;
