DELIMITER //
CREATE PROCEDURE editchargeunitmeasure(IN pchargeunitmeasureid INT, IN pchargeunitmeasure VARCHAR(50))
BEGIN
  UPDATE chargeunitmeasures SET chargeunitmeasure = pchargeunitmeasure WHERE chargeunitmeasureid = pchargeunitmeasureid;
END
 //
DELIMITER ;
