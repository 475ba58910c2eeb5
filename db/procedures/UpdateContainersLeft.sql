DELIMITER //
CREATE PROCEDURE UpdateContainersLeft(IN pContainersDelivered INT, IN pOceanmasterID INT)
BEGIN
  -- The containers still to deliver are the master's units less those delivered.
  UPDATE oceanmasters SET ContainersDelivered = pContainersDelivered, ContainersLeft = GREATEST(NoOfUnits - pContainersDelivered, 0)
  WHERE oceanmasterid = pOceanmasterID;
END //
DELIMITER ;
