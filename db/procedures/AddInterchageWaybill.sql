DELIMITER //
-- Saves an interchange waybill: a new one when pInterChangeWaybillId is 0, else that one.
CREATE PROCEDURE AddInterchageWaybill(IN pinterchange VARCHAR(100), IN pwaybill VARCHAR(100), IN pinterchangeDate DATE, IN pnorrarixID INT,
  IN puserID INT, IN pContainers VARCHAR(255), IN pDriverName VARCHAR(150), IN pDestination VARCHAR(150), IN pT20FT INT, IN pF40FT INT,
  IN pInterChangeWaybillId INT, IN pTruckNumber VARCHAR(50), IN pInsideTruck TINYINT, IN pContainerDropDate DATE)
BEGIN
  IF pInterChangeWaybillId = 0 THEN
    INSERT INTO interchangewaybills (interchange, waybill, interchangeDate, norrarixID, userID, Containers, DriverName, Destination, T20FT, F40FT,
      TruckNumber, InsideTruck, ContainerDropDate)
    VALUES (pinterchange, pwaybill, pinterchangeDate, pnorrarixID, puserID, pContainers, pDriverName, pDestination, pT20FT, pF40FT,
      pTruckNumber, pInsideTruck, pContainerDropDate);
  ELSE
    UPDATE interchangewaybills SET interchange = pinterchange, waybill = pwaybill, interchangeDate = pinterchangeDate, norrarixID = pnorrarixID,
      userID = puserID, Containers = pContainers, DriverName = pDriverName, Destination = pDestination, T20FT = pT20FT, F40FT = pF40FT,
      TruckNumber = pTruckNumber, InsideTruck = pInsideTruck, ContainerDropDate = pContainerDropDate
    WHERE InterChangeWaybillId = pInterChangeWaybillId;
  END IF;
END //
DELIMITER ;
