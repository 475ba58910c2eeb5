DELIMITER //
CREATE PROCEDURE addEstimateDetailCurrency(IN pchargeid INT, IN pchargetype VARCHAR(20), IN pDetailDescription VARCHAR(500), IN pchargeamount DECIMAL(16,2),
  IN pchargeLevy DECIMAL(16,2), IN pchargetax DECIMAL(16,2), IN pestimateid INT, IN pChargeRate DECIMAL(16,2), IN phouseid INT, IN pQty DECIMAL(16,2), IN pTaxTableID INT,
  IN pEstimateDetailID INT)
BEGIN
  -- A quotation line: the charge at its rate and quantity, with the amount, levy and tax the screen worked out.
  INSERT INTO estimatedetails (estimateid, chargeid, chargetype, DetailDescription, chargeamount, chargetax, chargeLevy, ChargeRate, Qty, TaxtableID)
  VALUES (pestimateid, pchargeid, IFNULL(pchargetype, ''), IFNULL(pDetailDescription, ''), IFNULL(pchargeamount, 0), IFNULL(pchargetax, 0), IFNULL(pchargeLevy, 0),
    IFNULL(pChargeRate, 0), IFNULL(pQty, 1), IFNULL(pTaxTableID, 0));
END //
DELIMITER ;
