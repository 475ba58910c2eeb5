DELIMITER //
CREATE PROCEDURE AddTransportPaymentOutsideTruckContainer(IN pTruckContID INT, IN pnorrarixID INT, IN pContainerID INT, IN pTruckID INT, IN pRegistrationNo VARCHAR(50))
BEGIN
  IF pTruckContID = 0 THEN
    INSERT INTO transportcontainertrucks (norrarixid, ContainerID, TruckID, RegistrationNo, InsideTruck)
    VALUES (pnorrarixID, pContainerID, pTruckID, pRegistrationNo, 0);
  ELSE
    UPDATE transportcontainertrucks SET norrarixid = pnorrarixID, ContainerID = pContainerID, TruckID = pTruckID,
      RegistrationNo = pRegistrationNo, InsideTruck = 0
    WHERE TruckContID = pTruckContID;
  END IF;
END //
DELIMITER ;
