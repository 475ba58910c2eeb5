DELIMITER //
-- The lines of an estimate or quotation, to edit it again (each line's charge at the rate and quantity stored, in the
-- estimate's currency) or to bill it.
CREATE PROCEDURE selectestimateInvoiceCurrencyByID(IN pEstimateID INT)
BEGIN
  SELECT d.estimatedetailid, d.chargeamount, d.chargetax, d.chargeamount + d.chargetax + d.chargeLevy totalcharge, d.estimateid, e.houseid norrarixid,
    e.clientid, d.chargeid, IFNULL(c.chargename, '') chargename, d.chargetype, IFNULL(c.taxable, 0) taxable, d.ChargeRate Rate, e.freightcurrencyid,
    e.currencyrate, IFNULL(fc.currencysymbol, '') currencysymbol, d.TaxtableID, IFNULL(c.accountItemID, 0) accountItemID, IFNULL(c.accountID, 0) AccountID,
    d.Qty, d.DetailDescription EstimateDetailDescription, d.chargeLevy
  FROM estimatedetails d
    INNER JOIN estimates e ON e.estimateid = d.estimateid
    LEFT JOIN charges c ON c.chargeid = d.chargeid
    LEFT JOIN freightcurrencies fc ON fc.freightcurrencyid = e.freightcurrencyid
  WHERE d.estimateid = pEstimateID
  ORDER BY d.estimatedetailid;
END //
DELIMITER ;
