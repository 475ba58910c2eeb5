DELIMITER //
-- The period's taxable income (client invoice lines that carry tax, see selectTaxableCharges) and the tax billed on it.
CREATE PROCEDURE taxableIncomeCalculations(IN pdatefrom DATE, IN pdateto DATE)
BEGIN
  SELECT IFNULL(SUM(d.chargeamount), 0) taxableincome, CAST(IFNULL(SUM(d.chargetax), 0) AS CHAR) totaltax
  FROM clientinvoicedetails d INNER JOIN clientinvoices i ON i.clientinvoiceid = d.invoiceid LEFT JOIN charges ch ON ch.chargeid = d.chargeid
  WHERE DATE(i.invoicedate) BETWEEN pdatefrom AND pdateto AND (IFNULL(ch.taxable, 0) <> 0 OR d.chargetax > 0);
END //
DELIMITER ;
