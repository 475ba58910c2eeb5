DELIMITER //
CREATE PROCEDURE editestimatedetail(IN pchargeid INT, IN pchargetype VARCHAR(20), IN pestimatedetailid INT, IN pchargeamount DECIMAL(16,2), IN pchargetax DECIMAL(16,2),
  IN pchargeLevy DECIMAL(16,2), IN pestimateid INT, IN pDetailDescription VARCHAR(500))
BEGIN
  IF pestimatedetailid = 0 THEN
    INSERT INTO estimatedetails (estimateid, chargeid, chargetype, DetailDescription, chargeamount, chargetax, chargeLevy)
    VALUES (pestimateid, pchargeid, IFNULL(pchargetype, ''), IFNULL(pDetailDescription, ''), pchargeamount, pchargetax, pchargeLevy);
  ELSE
    UPDATE estimatedetails SET chargeid = pchargeid, chargetype = IFNULL(pchargetype, ''), chargeamount = pchargeamount, chargetax = pchargetax,
      chargeLevy = pchargeLevy, DetailDescription = IFNULL(pDetailDescription, '')
    WHERE estimatedetailid = pestimatedetailid;
  END IF;
END //
DELIMITER ;
