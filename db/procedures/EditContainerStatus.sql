DELIMITER //
CREATE PROCEDURE EditContainerStatus(IN pcontainerid INT, IN pMasterID INT, IN pStatus VARCHAR(50))
BEGIN
  -- The status of one container of a shipment (port tracking delivery page).
  UPDATE shipmentcontainers SET containerStatus = IFNULL(pStatus, '') WHERE shipmentcontainerid = pcontainerid AND oceanmasterid = pMasterID;
END //
DELIMITER ;
