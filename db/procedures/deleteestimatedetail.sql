DELIMITER //
-- Estimate / Quotation: one line of an estimate deleted (the screen then totals the lines left and saves the header).
CREATE PROCEDURE deleteestimatedetail(IN pestimatedetailid INT)
BEGIN
  DELETE FROM estimatedetails WHERE estimatedetailid = pestimatedetailid;
END //
DELIMITER ;
