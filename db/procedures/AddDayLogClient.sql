DELIMITER //
CREATE PROCEDURE AddDayLogClient(IN PemployeeID INT, IN PcarID INT, IN PlogDate DATETIME, IN PlogActivity INT, IN PlogStartLocationID INT,
  IN PlogDestLocationID INT, IN PDeliveryNote VARCHAR(100), IN Puserid INT, IN PlogDetails VARCHAR(255), IN PBilloflading VARCHAR(100),
  IN PClientID INT, IN PInternalvehicle TINYINT, IN pExport TINYINT, IN pYardID INT, IN pRate DECIMAL(16,2), IN pTonnage DECIMAL(14,3),
  IN pAmount DECIMAL(16,2), IN pPackageDescription VARCHAR(255), IN pQty INT, IN pJobType VARCHAR(50))
BEGIN
  INSERT INTO logbook (employeeID, carID, logDate, logActivity, logStartLocationID, logDestLocationID, DeliveryNote, userid, logDetails,
    Billoflading, ClientID, Internalvehicle, Export, YardID, Rate, Tonnage, Amount, PackageDescription, Qty, JobType)
  VALUES (PemployeeID, PcarID, PlogDate, PlogActivity, PlogStartLocationID, PlogDestLocationID, PDeliveryNote, Puserid, PlogDetails,
    PBilloflading, PClientID, PInternalvehicle, pExport, pYardID, pRate, pTonnage, pAmount, pPackageDescription, pQty, pJobType);
  SELECT LAST_INSERT_ID() lgID;
END //
DELIMITER ;
