DELIMITER //
CREATE PROCEDURE estimatedetailCurrency(IN pestimateid INT)
BEGIN
  SELECT d.chargeamount, d.chargetax, d.chargeamount + d.chargetax + d.chargeLevy totalcharge, d.estimateid invoiceid, d.Qty, d.ChargeRate Rate,
    IFNULL(c.chargename, '') Chargename, d.chargetype, d.chargeid, IFNULL(c.UnitMeasure, '') UnitMeasure, d.DetailDescription EstimateDetailDescription, d.DetailDescription
  FROM estimatedetails d LEFT JOIN charges c ON c.chargeid = d.chargeid
  WHERE d.estimateid = pestimateid
  ORDER BY d.estimatedetailid;
END //
DELIMITER ;
