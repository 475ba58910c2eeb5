DELIMITER //
CREATE PROCEDURE invoicedetailCurrency(IN pinvoiceid INT)
BEGIN
  SELECT d.chargeamount, d.chargetax, d.chargeamount + d.chargetax + d.chargeLevy totalcharge, d.invoiceid, d.Qty, d.ChargeRate Rate,
    IFNULL(c.chargename, '') Chargename, d.chargetype, d.chargeid, IFNULL(c.UnitMeasure, '') UnitMeasure, IFNULL(c.UnitMeasure, '') chargeunitmeasure,
    d.DetailDescription, d.chargeLevy
  FROM clientinvoicedetails d LEFT JOIN charges c ON c.chargeid = d.chargeid
  WHERE d.invoiceid = pinvoiceid
  ORDER BY d.invoicedetailid;
END //
DELIMITER ;
