DELIMITER //
-- BL/AWB Income / Expenditure, income: the invoice lines in the currency raised on the houses whose house BL, master BL
-- or container number is pvar.
CREATE PROCEDURE selectContainerInvoices(IN pvar VARCHAR(100), IN pCurrencyId INT)
BEGIN
  SELECT n.HouseBillOfLading, IFNULL(c.clientaddress, '') clientaddress, IFNULL(c.clientname, '') clientname, IFNULL(om.ContainerNumber, '') ContainerNumber,
    IFNULL(om.BillOfLading, '') BillOfLading, IFNULL(ch.chargename, d.DetailDescription) chargename, d.chargeamount, ci.invoicedate, d.chargetax,
    d.chargeamount + d.chargetax + d.chargeLevy totalcharge
  FROM clientinvoicedetails d
    INNER JOIN clientinvoices ci ON ci.clientinvoiceid = d.invoiceid
    INNER JOIN norrarix n ON n.norrarixid = IF(d.houseid <> 0, d.houseid, ci.houseid)
    LEFT JOIN oceanmasters om ON om.oceanmasterid = n.oceanmasterid
    LEFT JOIN clients c ON c.ClientId = ci.clientid
    LEFT JOIN charges ch ON ch.chargeid = d.chargeid
  WHERE pvar <> '' AND (n.HouseBillOfLading = pvar OR om.BillOfLading = pvar OR om.ContainerNumber = pvar)
    AND (IFNULL(pCurrencyId, 0) = 0 OR ci.freightcurrencyid = pCurrencyId)
  ORDER BY n.HouseBillOfLading, ci.invoicedate, d.invoicedetailid;
END //
DELIMITER ;
