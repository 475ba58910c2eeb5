DELIMITER //
-- The client invoice lines of the period that carry tax (a taxable charge, or tax billed on the line), with the tax.
CREATE PROCEDURE selectTaxableCharges(IN datefrom DATE, IN dateto DATE)
BEGIN
  SELECT IFNULL(c.clientname, '') ClientName, IFNULL(ch.chargename, d.DetailDescription) ChargeName, d.chargeamount Amount, d.chargetax Tax
  FROM clientinvoicedetails d INNER JOIN clientinvoices i ON i.clientinvoiceid = d.invoiceid
    LEFT JOIN charges ch ON ch.chargeid = d.chargeid LEFT JOIN clients c ON c.ClientId = i.clientid
  WHERE DATE(i.invoicedate) BETWEEN datefrom AND dateto AND (IFNULL(ch.taxable, 0) <> 0 OR d.chargetax > 0)
  ORDER BY ClientName, i.invoicedate, d.invoicedetailid;
END //
DELIMITER ;
