DELIMITER //
CREATE PROCEDURE addchargeunitmeasure(IN pchargeunitmeasure VARCHAR(50))
BEGIN
  INSERT INTO chargeunitmeasures (chargeunitmeasure) VALUES (pchargeunitmeasure);
END
 //
DELIMITER ;
