DELIMITER //
-- The lines of a shipper invoice as addshipperinvoicedetailCurrency stored them, with the charge's name and taxable flag
-- (the Shipper Invoice screen opened on a saved invoice, which saves every line of its list again).
CREATE PROCEDURE selectshipperinvoicedetails(IN pinvoiceid INT)
BEGIN
  SELECT d.shipperinvoicedetailid, d.chargeamount, d.chargetax, d.chargeamount + d.chargetax totalcharge, d.invoiceid, d.chargeid,
    IFNULL(c.chargename, '') chargename, d.chargetype, IFNULL(c.taxable, 0) taxable, d.ChargeRate, d.Qty
  FROM shipperinvoicedetails d LEFT JOIN charges c ON c.chargeid = d.chargeid
  WHERE d.invoiceid = pinvoiceid ORDER BY d.shipperinvoicedetailid;
END //
DELIMITER ;
