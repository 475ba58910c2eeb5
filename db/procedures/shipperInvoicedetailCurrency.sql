DELIMITER //
CREATE PROCEDURE shipperInvoicedetailCurrency(IN pinvoiceid INT)
BEGIN
  SELECT d.chargeamount, d.chargetax, d.chargeamount + d.chargetax totalcharge, d.invoiceid, d.Qty, d.ChargeRate Rate, IFNULL(c.chargename, '') Chargename,
    d.chargetype, d.chargeid
  FROM shipperinvoicedetails d LEFT JOIN charges c ON c.chargeid = d.chargeid
  WHERE d.invoiceid = pinvoiceid ORDER BY d.shipperinvoicedetailid;
END //
DELIMITER ;
