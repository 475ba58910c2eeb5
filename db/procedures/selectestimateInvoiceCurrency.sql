DELIMITER //
CREATE PROCEDURE selectestimateInvoiceCurrency(IN pclientid INT, IN phouseid INT)
BEGIN
  SELECT d.estimatedetailid, d.chargeamount, d.chargetax, d.chargeamount + d.chargetax + d.chargeLevy totalcharge, d.estimateid, d.chargeid,
    IFNULL(ch.chargename, '') chargename, d.chargetype, IFNULL(ch.taxable, 0) taxable, d.ChargeRate Rate, e.freightcurrencyid, e.currencyrate,
    IFNULL(fc.currencysymbol, '') currencysymbol, d.TaxtableID, IFNULL(ch.accountItemID, 0) accountItemID, IFNULL(ch.accountID, 0) AccountID, d.Qty,
    d.DetailDescription EstimateDetailDescription, d.chargeLevy
  FROM estimatedetails d
    INNER JOIN estimates e ON e.estimateid = d.estimateid
    LEFT JOIN charges ch ON ch.chargeid = d.chargeid
    LEFT JOIN freightcurrencies fc ON fc.freightcurrencyid = e.freightcurrencyid
  WHERE e.clientid = pclientid AND e.houseid = phouseid
  ORDER BY d.estimatedetailid;
END //
DELIMITER ;
