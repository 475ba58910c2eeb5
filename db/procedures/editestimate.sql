DELIMITER //
CREATE PROCEDURE editestimate(IN pestimateid INT, IN pestimatedate DATETIME, IN pnotes VARCHAR(1000), IN pestimateamount DECIMAL(16,2), IN ptotaltax DECIMAL(16,2),
  IN ptotalLevy DECIMAL(16,2), IN pValidityDate DATETIME, IN pEstimateNumber VARCHAR(50))
BEGIN
  UPDATE estimates SET estimatedate = pestimatedate, EstimateNotes = IFNULL(pnotes, ''), estimateamount = pestimateamount, totaltax = ptotaltax,
    TotalLevy = ptotalLevy, Validity = pValidityDate, estimatenumber = IFNULL(pEstimateNumber, estimatenumber)
  WHERE estimateid = pestimateid;
END //
DELIMITER ;
