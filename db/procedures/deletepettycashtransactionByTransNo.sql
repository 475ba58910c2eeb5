DELIMITER //
-- Expense Request > Reverse Payment: the petty cash payment (PETTY-<TransNo>) leaves the books and the petty cash
-- payments, so petty cash gets the money back (rule in postTransaction); the request it paid is AUTHORIZED again.
CREATE PROCEDURE deletepettycashtransactionByTransNo(IN pTransNo INT)
BEGIN
  CALL unpostTransactions(CONCAT('PETTY-', pTransNo));
  DELETE FROM pettycashtransactions WHERE transactionid = pTransNo;
  UPDATE pettycashrequests SET RequestStatus = 'AUTHORIZED', TransNo = 0 WHERE TransNo = pTransNo AND RequestStatus = 'PAID';
END //
DELIMITER ;
