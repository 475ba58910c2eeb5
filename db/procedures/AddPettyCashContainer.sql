DELIMITER //
-- A petty cash payment's container, by the container's id; the container's expense reports read its number.
CREATE PROCEDURE AddPettyCashContainer(IN pPettyCashID INT, IN pContainerID INT)
BEGIN
  UPDATE pettycashtransactions t JOIN shipmentcontainers c ON c.shipmentcontainerid = pContainerID
  SET t.ContainerNumber = c.containerNumber WHERE t.transactionid = pPettyCashID;
END //
DELIMITER ;
