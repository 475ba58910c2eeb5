DELIMITER //
-- The lines of an invoice with the invoice's currency and rate (Info, an invoice clicked: the currency charges list).
CREATE PROCEDURE selectinvoicedetailscurrency(IN pinvoiceid INT)
BEGIN
  SELECT d.invoicedetailid, d.chargeamount, d.chargetax, d.chargeamount + d.chargetax + d.chargeLevy totalcharge, d.invoiceid, d.chargeid ChargeId,
    IFNULL(ch.chargename, '') chargename, d.chargetype, d.chargetype ChargeType, IFNULL(fc.freightcurrency, '') freightcurrency, IFNULL(ci.currencyrate, 1) currencyrate,
    IFNULL(fc.currencysymbol, '') currencysymbol, d.TaxTableID, d.Qty qty, d.DetailDescription, d.chargeLevy, d.ChargeRate rate
  FROM clientinvoicedetails d
    LEFT JOIN clientinvoices ci ON ci.clientinvoiceid = d.invoiceid
    LEFT JOIN freightcurrencies fc ON fc.freightcurrencyid = ci.freightcurrencyid
    LEFT JOIN charges ch ON ch.chargeid = d.chargeid
  WHERE d.invoiceid = pinvoiceid
  ORDER BY d.invoicedetailid;
END //
DELIMITER ;
