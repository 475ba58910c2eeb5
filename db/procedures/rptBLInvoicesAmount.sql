DELIMITER //
CREATE PROCEDURE rptBLInvoicesAmount(IN pHseBL VARCHAR(100))
BEGIN
  -- The invoices raised on a house bill of lading, with what was paid and what is still due.
  SELECT ci.invoiceamount, ci.invoicenumber, ci.totalamountpaid, ci.totaltax, ci.invoiceamount - ci.totalamountpaid netamountdue, m.CEPSRotation cepsrotation
  FROM clientinvoices ci
    INNER JOIN norrarix n ON n.norrarixid = ci.houseid
    INNER JOIN oceanmasters m ON m.oceanmasterid = n.oceanmasterid
  WHERE n.HouseBillOfLading = pHseBL
  ORDER BY ci.invoicedate;
END //
DELIMITER ;
