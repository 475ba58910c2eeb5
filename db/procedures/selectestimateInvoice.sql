DELIMITER //
CREATE PROCEDURE selectestimateInvoice(IN pclientid INT, IN phouseid INT)
BEGIN
  SELECT d.estimatedetailid, d.chargeamount, d.chargetax, d.chargeamount + d.chargetax + d.chargeLevy totalcharge, d.estimateid, d.chargeid,
    IFNULL(ch.chargename, '') chargename, d.chargetype, IFNULL(ch.taxable, 0) taxable, d.TaxtableID, d.DetailDescription EstimateDetailDescription, d.chargeLevy
  FROM estimatedetails d
    INNER JOIN estimates e ON e.estimateid = d.estimateid
    LEFT JOIN charges ch ON ch.chargeid = d.chargeid
  WHERE e.clientid = pclientid AND e.houseid = phouseid
  ORDER BY d.estimatedetailid;
END //
DELIMITER ;
