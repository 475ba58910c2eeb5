DELIMITER //
-- The same type, status and package for each of the containers ticked.
CREATE PROCEDURE editPlentyTransportShipmentContainer(IN pcontainerid INT, IN pcontainertype VARCHAR(50), IN pcontainerStatus VARCHAR(50), IN pPackageType VARCHAR(100), IN pDescription VARCHAR(255))
BEGIN
  UPDATE shipmentcontainers SET containertype = IFNULL(pcontainertype, containertype), containerStatus = IFNULL(pcontainerStatus, containerStatus),
    PackageType = IFNULL(pPackageType, PackageType), Description = IFNULL(pDescription, Description)
  WHERE shipmentcontainerid = pcontainerid;
END //
DELIMITER ;
