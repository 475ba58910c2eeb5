DELIMITER //
CREATE PROCEDURE addestimatedetail(IN pchargeid INT, IN pchargetype VARCHAR(20), IN pDetailDescription VARCHAR(500), IN pchargeamount DECIMAL(16,2),
  IN pchargeLevy DECIMAL(16,2), IN pchargetax DECIMAL(16,2), IN pestimateid INT, IN pTaxtableID INT)
BEGIN
  INSERT INTO estimatedetails (estimateid, chargeid, chargetype, DetailDescription, chargeamount, chargetax, chargeLevy, TaxtableID)
  VALUES (pestimateid, pchargeid, IFNULL(pchargetype, ''), IFNULL(pDetailDescription, ''), pchargeamount, pchargetax, pchargeLevy, pTaxtableID);
END //
DELIMITER ;
