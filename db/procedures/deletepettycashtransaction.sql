DELIMITER //
-- Deletes a petty cash payment and takes its entry (PETTY-<id>) out of the books, so petty cash gets the money back
-- (rule in postTransaction).
CREATE PROCEDURE deletepettycashtransaction(IN ppettycashtransid INT, IN poldamount DECIMAL(16,2), IN pexpensedate DATETIME, IN pemployeeid INT)
BEGIN
  CALL unpostTransactions(CONCAT('PETTY-', ppettycashtransid));
  DELETE FROM pettycashtransactions WHERE transactionid = ppettycashtransid;
END //
DELIMITER ;
