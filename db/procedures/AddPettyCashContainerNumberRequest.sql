DELIMITER //
-- Expense Request: the container number typed for a request; its payment carries it on (AddPettyCashContainerNumber).
CREATE PROCEDURE AddPettyCashContainerNumberRequest(IN pPettyCashID INT, IN pContainerNumber VARCHAR(50))
BEGIN
  UPDATE pettycashrequests SET ContainerNumber = IFNULL(pContainerNumber, '') WHERE pettycashRequestid = pPettyCashID;
END //
DELIMITER ;
