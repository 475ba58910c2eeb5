DELIMITER //
-- Each tax applied to the period's taxable income (taxableIncomeCalculations): its rate and what it comes to.
CREATE PROCEDURE taxCalculations(IN pdatefrom DATE, IN pdateto DATE)
BEGIN
  DECLARE vTaxable DECIMAL(16,2) DEFAULT 0;
  SELECT IFNULL(SUM(d.chargeamount), 0) INTO vTaxable
  FROM clientinvoicedetails d INNER JOIN clientinvoices i ON i.clientinvoiceid = d.invoiceid LEFT JOIN charges ch ON ch.chargeid = d.chargeid
  WHERE DATE(i.invoicedate) BETWEEN pdatefrom AND pdateto AND (IFNULL(ch.taxable, 0) <> 0 OR d.chargetax > 0);
  SELECT taxname, CAST(taxrate AS CHAR) taxrate, ROUND(vTaxable * taxrate, 2) tax FROM taxes ORDER BY taxid;
END //
DELIMITER ;
