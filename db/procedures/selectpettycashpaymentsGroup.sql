DELIMITER //
-- Daily Floats: the petty cash put in during the period (the floats, IncreasePettyCash), totalled by how it was paid in.
CREATE PROCEDURE selectpettycashpaymentsGroup(IN pdate DATE, IN pdate1 DATE)
BEGIN
  SELECT paymode, SUM(pettycashamount) pettycashamount FROM pettycash
  WHERE pettycashday BETWEEN pdate AND pdate1
  GROUP BY paymode ORDER BY paymode;
END //
DELIMITER ;
