DELIMITER //
-- Puts container pContainerID on interchange waybill pIntWBID; 0 is the waybill saved last (the form saves the new
-- waybill, then its containers, before it knows the new id).
CREATE PROCEDURE AddInterchangeContainer(IN pIntWBID INT, IN pContainerID INT)
BEGIN
  DECLARE wb INT DEFAULT pIntWBID;
  IF wb = 0 THEN
    SELECT IFNULL(MAX(InterChangeWaybillId), 0) INTO wb FROM interchangewaybills;
  END IF;
  IF NOT EXISTS (SELECT 1 FROM interchangecontainers WHERE InterChangeWaybillId = wb AND ContainerID = pContainerID) THEN
    INSERT INTO interchangecontainers (InterChangeWaybillId, ContainerID) VALUES (wb, pContainerID);
  END IF;
END //
DELIMITER ;
