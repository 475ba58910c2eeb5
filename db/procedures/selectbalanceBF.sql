DELIMITER //
CREATE PROCEDURE selectbalanceBF(IN ppettycashday DATE)
BEGIN
  SELECT pettycashamount pettycashcredit, balanceBF, endcredit FROM pettycash WHERE pettycashday = ppettycashday ORDER BY pettycashid DESC LIMIT 1;
END //
DELIMITER ;
