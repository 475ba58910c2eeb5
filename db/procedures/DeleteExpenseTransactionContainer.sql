DELIMITER //
-- Unticks a container of an expense (Cheque Payments, Petty Cash).
CREATE PROCEDURE DeleteExpenseTransactionContainer(IN pTransContainerID INT)
BEGIN
  DELETE FROM expensetransactioncontainers WHERE transContainerID = pTransContainerID;
END //
DELIMITER ;
