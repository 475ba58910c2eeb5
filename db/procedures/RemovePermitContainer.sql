DELIMITER //
-- Export Permit: a container taken off its permit (the permit list carries no yard container id, so it is found by its
-- container); it takes the status given (FULL, or SHORT SHIPPED).
CREATE PROCEDURE RemovePermitContainer(IN pyardContainerID INT, IN pStatus VARCHAR(50), IN pContainerID INT, IN pClientID INT)
BEGIN
  UPDATE yardcontainers SET ExportPermitID = 0 WHERE yardContainerID = pyardContainerID OR (containerid = pContainerID AND pContainerID <> 0);
  UPDATE shipmentcontainers SET containerStatus = pStatus WHERE shipmentcontainerid = pContainerID AND IFNULL(pStatus, '') <> '';
END //
DELIMITER ;
