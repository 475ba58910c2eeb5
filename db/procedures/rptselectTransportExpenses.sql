DELIMITER //
-- The petty cash spent on transport (transtype 'Transport') in the period.
CREATE PROCEDURE rptselectTransportExpenses(IN pdate DATE, IN pdate1 DATE)
BEGIN
  SELECT IFNULL(SUM(expenseamount), 0) transportAccount FROM pettycashtransactions WHERE DATE(expensedate) BETWEEN pdate AND pdate1 AND transtype = 'Transport';
END //
DELIMITER ;
