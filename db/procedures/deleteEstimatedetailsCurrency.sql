DELIMITER //
CREATE PROCEDURE deleteEstimatedetailsCurrency(IN pEstimateId INT)
BEGIN
  -- Removes every line of the quotation, before the screen writes its lines back.
  DELETE FROM estimatedetails WHERE estimateid = pEstimateId;
END //
DELIMITER ;
