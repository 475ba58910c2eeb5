DELIMITER //
-- A petty cash payment's container, by number; the container's expense reports read it (rptContainerPettyCashExpenses).
CREATE PROCEDURE AddPettyCashContainerNumber(IN pPettyCashID INT, IN pContainerNumber VARCHAR(50))
BEGIN
  UPDATE pettycashtransactions SET ContainerNumber = IFNULL(pContainerNumber, '') WHERE transactionid = pPettyCashID;
END //
DELIMITER ;
