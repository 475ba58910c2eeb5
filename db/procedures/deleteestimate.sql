DELIMITER //
CREATE PROCEDURE deleteestimate(IN pestimateid INT)
BEGIN
  DELETE FROM estimatedetails WHERE estimateid = pestimateid;
  DELETE FROM estimates WHERE estimateid = pestimateid;
END //
DELIMITER ;
