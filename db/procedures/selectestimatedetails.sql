DELIMITER //
CREATE PROCEDURE selectestimatedetails(IN pestimateid INT)
BEGIN
  SELECT d.estimatedetailid, d.estimateid, d.chargeid, IFNULL(c.chargename, '') chargename, d.chargetype, IFNULL(c.taxable, 0) taxable, d.TaxtableID,
    d.chargeamount, d.chargetax, d.chargeLevy, d.chargeamount + d.chargetax + d.chargeLevy totalcharge, d.DetailDescription EstimateDetailDescription
  FROM estimatedetails d LEFT JOIN charges c ON c.chargeid = d.chargeid
  WHERE d.estimateid = pestimateid
  ORDER BY d.estimatedetailid;
END //
DELIMITER ;
