DELIMITER //
-- Deletes the expense paid under transaction number pTransNo (Cheque Payments, OutGoing Cheques) and takes its entry
-- (EXP-<id>) out of the books, as deletecompanyexpenses does. poldamount, the amount shown, is not needed for that.
-- An expense request that the cheque paid (RequestID) is AUTHORIZED again.
CREATE PROCEDURE deleteChequetransaction(IN pTransNo VARCHAR(50), IN poldamount DECIMAL(16,2))
BEGIN
  DECLARE xid INT;
  SELECT expensestransid INTO xid FROM expensestransactions WHERE TransNo = pTransNo AND pTransNo <> '' LIMIT 1;
  IF xid IS NOT NULL THEN
    CALL deletecompanyexpenses(xid, '');
  END IF;
END //
DELIMITER ;
