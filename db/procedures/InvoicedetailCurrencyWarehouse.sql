DELIMITER //
CREATE PROCEDURE InvoicedetailCurrencyWarehouse(IN pinvoiceid INT)
BEGIN
  SELECT d.chargeid, IFNULL(c.chargename, '') chargename, d.ChargeRate Rate, d.Qty, d.chargetype, d.chargeamount + d.chargetax + d.chargeLevy totalcharge, d.chargetax,
    d.chargeamount, d.DetailDescription EstimateDetailDescription, d.DetailDescription Description, IFNULL(c.UnitMeasure, '') UnitMeasure, d.invoiceid InvoiceID
  FROM clientinvoicedetails d LEFT JOIN charges c ON c.chargeid = d.chargeid
  WHERE d.invoiceid = pinvoiceid
  ORDER BY d.invoicedetailid;
END //
DELIMITER ;
