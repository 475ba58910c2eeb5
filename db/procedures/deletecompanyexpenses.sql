DELIMITER //
-- Deletes an expense and takes its entry (EXP-<id>) out of the books (rule in postTransaction).
CREATE PROCEDURE deletecompanyexpenses(IN pexpensestransid INT, IN PtransNumber VARCHAR(50))
BEGIN
  CALL unpostTransactions(CONCAT('EXP-', pexpensestransid));
  DELETE FROM expensestransactions WHERE expensestransid = pexpensestransid;
END //
DELIMITER ;
