DELIMITER //
CREATE PROCEDURE selectpettycashamount(IN ppettycashday DATE)
BEGIN
  SELECT endcredit FROM pettycash WHERE pettycashday = ppettycashday ORDER BY pettycashid DESC LIMIT 1;
END //
DELIMITER ;
