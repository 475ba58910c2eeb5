DELIMITER //
-- A container an expense was paid for (Expense Request paid by cheque, and Cheque Payments: the containers ticked);
-- selectExpenseContainer lists them again.
-- (pettycashtransaction.AddExpenseContainer names the expense pPettyCashID instead: no screen calls it, so that set is not served.)
CREATE PROCEDURE AddExpenseContainer(IN pExpenseID INT, IN pContainerID INT, IN pContainerNumber VARCHAR(50))
BEGIN
  INSERT INTO expensetransactioncontainers (ExpenseID, ContainerID, ContainerNumber) VALUES (pExpenseID, IFNULL(pContainerID, 0), IFNULL(pContainerNumber, ''));
END //
DELIMITER ;
