-- The containers an expense (a cheque payment or a petty cash payment) was paid for, ticked on its screen:
-- AddExpenseContainer writes them, selectExpenseContainer lists them, DeleteExpenseTransactionContainer unticks one.
CREATE TABLE expensetransactioncontainers (
  transContainerID INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  ExpenseID INT NOT NULL DEFAULT 0,
  ContainerID INT NOT NULL DEFAULT 0,
  ContainerNumber VARCHAR(50) NOT NULL DEFAULT ''
);
