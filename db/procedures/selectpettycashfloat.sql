DELIMITER //
CREATE PROCEDURE selectpettycashfloat(IN pdate DATE, IN pdate1 DATE, OUT cashfloat DECIMAL(16,2), OUT mybalanceBF DECIMAL(16,2),
  OUT customerAccount DECIMAL(16,2), OUT transportAccount DECIMAL(16,2))
BEGIN
  SELECT IFNULL(SUM(pettycashamount), 0) INTO cashfloat FROM pettycash WHERE pettycashday BETWEEN pdate AND pdate1;
  SELECT IFNULL((SELECT balanceBF FROM pettycash WHERE pettycashday >= pdate ORDER BY pettycashday, pettycashid LIMIT 1), 0) INTO mybalanceBF;
  SELECT IFNULL(SUM(expenseamount), 0) INTO customerAccount FROM pettycashtransactions
    WHERE DATE(expensedate) BETWEEN pdate AND pdate1 AND customerid <> 0;
  SELECT IFNULL(SUM(expenseamount), 0) INTO transportAccount FROM pettycashtransactions
    WHERE DATE(expensedate) BETWEEN pdate AND pdate1 AND transtype = 'Transport';
END //
DELIMITER ;
