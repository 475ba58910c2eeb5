DELIMITER //
-- Expense Request > Reverse Payment of request pRequestID, paid under pTransNo: a petty cash payment (PETTY-<TransNo>)
-- leaves the books and the petty cash payments, so petty cash gets the money back; a request paid by cheque or from a
-- bank (AddChequeTransaction2, RequestID) has that expense (EXP-<TransNo>) taken out instead (rule in postTransaction).
-- The request is AUTHORIZED again.
CREATE PROCEDURE deletepettycashtransactionByTransNo(IN pTransNo INT, IN pRequestID INT)
BEGIN
  IF EXISTS (SELECT 1 FROM expensestransactions WHERE expensestransid = pTransNo AND RequestID = pRequestID AND pRequestID > 0) THEN
    CALL deletecompanyexpenses(pTransNo, '');
  ELSE
    CALL unpostTransactions(CONCAT('PETTY-', pTransNo));
    DELETE FROM pettycashtransactions WHERE transactionid = pTransNo;
  END IF;
  UPDATE pettycashrequests SET RequestStatus = 'AUTHORIZED', TransNo = 0 WHERE pettycashRequestid = pRequestID AND TransNo = pTransNo AND RequestStatus = 'PAID';
END //
DELIMITER ;
