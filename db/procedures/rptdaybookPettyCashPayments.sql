DELIMITER //
CREATE PROCEDURE rptdaybookPettyCashPayments(IN pdate DATE)
BEGIN
  SELECT pettycashpaymentsid, pettycashamount, pettycashpayday, paymode, reference
  FROM pettycashpayments WHERE pettycashpayday = pdate ORDER BY pettycashpaystamp;
END //
DELIMITER ;
