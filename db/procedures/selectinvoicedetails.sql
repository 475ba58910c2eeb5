DELIMITER //
CREATE PROCEDURE selectinvoicedetails(IN pinvoiceid INT)
BEGIN
  SELECT d.invoicedetailid, d.chargeamount, d.chargetax, d.chargeamount + d.chargetax + d.chargeLevy totalcharge, d.invoiceid,
    IFNULL(ci.WHT, 0) WithholdingTax, d.chargeid, IFNULL(ch.chargename, '') chargename, d.chargetype, IFNULL(ch.taxable, 0) taxable,
    d.TaxTableID, d.TaxTableID taxtableID, d.DetailDescription, d.chargeLevy, IFNULL(ch.rate, 0) rate,
    IFNULL(ch.accountItemID, 0) accountItemID, IFNULL(ch.accountID, 0) accountID
  FROM clientinvoicedetails d
    LEFT JOIN clientinvoices ci ON ci.clientinvoiceid = d.invoiceid
    LEFT JOIN charges ch ON ch.chargeid = d.chargeid
  WHERE d.invoiceid = pinvoiceid
  ORDER BY d.invoicedetailid;
END //
DELIMITER ;
