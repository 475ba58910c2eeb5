DELIMITER //
CREATE PROCEDURE deletechargeunitmeasure(IN pchargeunitmeasureid INT)
BEGIN
  DELETE FROM chargeunitmeasures WHERE chargeunitmeasureid = pchargeunitmeasureid;
END
 //
DELIMITER ;
