DELIMITER //
-- Master Expenses, Accept Deposit: a deposit taken on a master's container (containerdeposits), listed by the container
-- deposit screens until refunded. The screen names no account to pay into, so it reaches no books.
CREATE PROCEDURE addcontainerdeposit(IN pmasterid INT, IN pdatepaid DATETIME, IN pamountpaid DECIMAL(16,2), IN puserid INT)
BEGIN
  INSERT INTO containerdeposits (masterid, deposit, depositdate, userid) VALUES (pmasterid, pamountpaid, pdatepaid, puserid);
END //
DELIMITER ;
