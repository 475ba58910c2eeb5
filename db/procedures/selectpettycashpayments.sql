DELIMITER //
CREATE PROCEDURE selectpettycashpayments(IN pdate DATE)
BEGIN
  SELECT pettycashpaymentsid, pettycashamount, pettycashpayday, pettycashpaystamp, paymode, reference
  FROM pettycashpayments WHERE pettycashpayday = pdate ORDER BY pettycashpaystamp;
END //
DELIMITER ;
