DELIMITER //
CREATE PROCEDURE EditDayLogNew(IN PlogID INT, IN PemployeeID INT, IN PcarID INT, IN PlogDate DATETIME, IN PlogActivity INT,
  IN PlogStartLocationID INT, IN PlogDestLocationID INT, IN Puserid INT, IN PlogDetails VARCHAR(255), IN PBilloflading VARCHAR(100),
  IN PClientID INT, IN PInternalvehicle TINYINT, IN plogStatus VARCHAR(50), IN pRate DECIMAL(16,2), IN pDeliveryNote VARCHAR(100),
  IN pExport TINYINT, IN pYardID INT, IN pStartOdometer DECIMAL(14,1), IN pTonnage DECIMAL(14,3), IN pAmount DECIMAL(16,2),
  IN pPackageDescription VARCHAR(255), IN pQty INT, IN pJobType VARCHAR(50))
BEGIN
  UPDATE logbook SET employeeID = PemployeeID, carID = PcarID, logDate = PlogDate, logActivity = PlogActivity,
    logStartLocationID = PlogStartLocationID, logDestLocationID = PlogDestLocationID, userid = Puserid, logDetails = PlogDetails,
    Billoflading = PBilloflading, ClientID = PClientID, Internalvehicle = PInternalvehicle, LogStatus = plogStatus, Rate = pRate,
    DeliveryNote = pDeliveryNote, Export = pExport, YardID = pYardID, StartOdometer = pStartOdometer, Tonnage = pTonnage,
    Amount = pAmount, PackageDescription = pPackageDescription, Qty = pQty, JobType = pJobType
  WHERE logID = PlogID;
END //
DELIMITER ;
