DELIMITER //
-- The petty cash book's figures for one petty cash account item (pAccItemID; an account id where the account has no
-- item), read from the books: the float put in from pdate to pdate1, the balance brought forward from before pdate,
-- and of the payments in the period those charged to a customer and those for transport.
CREATE PROCEDURE selectpettycashfloatFromAccount(IN pdate DATE, IN pdate1 DATE, IN pAccItemID INT, OUT cashfloat DECIMAL(16,2),
  OUT mybalanceBF DECIMAL(16,2), OUT CustomerAccount DECIMAL(16,2), OUT transportAccount DECIMAL(16,2))
BEGIN
  SELECT IFNULL(SUM(l.Dr), 0) INTO cashfloat FROM vwtransactionlines l
  WHERE (l.accountItemId = pAccItemID OR (l.accountItemId = 0 AND l.accountid = pAccItemID)) AND DATE(l.transDate) BETWEEN pdate AND pdate1;
  SELECT IFNULL(SUM(l.Dr - l.Cr), 0) INTO mybalanceBF FROM vwtransactionlines l
  WHERE (l.accountItemId = pAccItemID OR (l.accountItemId = 0 AND l.accountid = pAccItemID)) AND DATE(l.transDate) < pdate;
  SELECT IFNULL(SUM(expenseamount), 0) INTO CustomerAccount FROM pettycashtransactions
  WHERE CrAccountItemID = pAccItemID AND DATE(expensedate) BETWEEN pdate AND pdate1 AND customerid <> 0;
  SELECT IFNULL(SUM(expenseamount), 0) INTO transportAccount FROM pettycashtransactions
  WHERE CrAccountItemID = pAccItemID AND DATE(expensedate) BETWEEN pdate AND pdate1 AND carnumber <> '';
END //
DELIMITER ;
