DELIMITER //
-- Deletes an expense and takes its entry (EXP-<id>) out of the books (rule in postTransaction); an expense request
-- that it paid (RequestID) is AUTHORIZED again.
CREATE PROCEDURE deletecompanyexpenses(IN pexpensestransid INT, IN PtransNumber VARCHAR(50))
BEGIN
  CALL unpostTransactions(CONCAT('EXP-', pexpensestransid));
  UPDATE pettycashrequests r JOIN expensestransactions x ON x.RequestID = r.pettycashRequestid AND x.expensestransid = pexpensestransid
    SET r.RequestStatus = 'AUTHORIZED', r.TransNo = 0 WHERE r.TransNo = pexpensestransid AND r.RequestStatus = 'PAID';
  DELETE FROM expensestransactions WHERE expensestransid = pexpensestransid;
END //
DELIMITER ;
