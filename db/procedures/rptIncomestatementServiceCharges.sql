DELIMITER //
-- The income statement's revenue: the charges billed on the period's client and shipper invoices (amount before tax),
-- by charge.
CREATE PROCEDURE rptIncomestatementServiceCharges(IN pdatefrom DATE, IN pdateto DATE)
BEGIN
  SELECT l.chargename, SUM(l.amount) amount FROM (
    SELECT IFNULL(ch.chargename, d.DetailDescription) chargename, d.chargeamount amount
    FROM clientinvoicedetails d INNER JOIN clientinvoices i ON i.clientinvoiceid = d.invoiceid LEFT JOIN charges ch ON ch.chargeid = d.chargeid
    WHERE DATE(i.invoicedate) BETWEEN pdatefrom AND pdateto
    UNION ALL
    SELECT IFNULL(ch.chargename, ''), d.chargeamount * IF(i.CurrencyRate = 0, 1, i.CurrencyRate)
    FROM shipperinvoicedetails d INNER JOIN shipperinvoices i ON i.shipperinvoiceid = d.invoiceid LEFT JOIN charges ch ON ch.chargeid = d.chargeid
    WHERE DATE(i.invoicedate) BETWEEN pdatefrom AND pdateto) l
  GROUP BY l.chargename ORDER BY l.chargename;
END //
DELIMITER ;
