DELIMITER //
CREATE PROCEDURE rptPendingInvoices()
BEGIN
  SELECT ci.invoicenumber, IFNULL(om.BillOfLading, '') billoflading, IFNULL(n.HouseBillOfLading, '') housebilloflading, IFNULL(om.ContainerNumber, '') ContainerNumber,
    IFNULL(c.clientname, '') ClientName, ci.invoiceamount, IFNULL(v.vesselname, '') vesselname, IFNULL(om.Voyage, '') voyage, om.ETA eta, om.SailingDate sailingdate,
    ci.invoicedate, IFNULL(om.SealNumber, '') sealnumber, ci.supplementary, IFNULL(c.clientnumber, '') clientnumber, IFNULL(c.clientaddress, '') clientaddress,
    IFNULL(c.clientcity, '') clientcity, IFNULL(om.CEPSRotation, '') cepsrotation, om.NoOfUnits NoofUnits, IFNULL(ch.chargename, '') chargename, d.chargeamount,
    d.chargetax, d.chargetype, d.chargeamount + d.chargetax + d.chargeLevy totalcharge,
    IFNULL((SELECT SUM(cr.credit) FROM clientcredits cr WHERE cr.invoiceid = ci.clientinvoiceid), 0) credit
  FROM clientinvoices ci
    INNER JOIN clientinvoicedetails d ON d.invoiceid = ci.clientinvoiceid
    LEFT JOIN charges ch ON ch.chargeid = d.chargeid
    LEFT JOIN clients c ON c.ClientId = ci.clientid
    LEFT JOIN norrarix n ON n.norrarixid = ci.houseid
    LEFT JOIN oceanmasters om ON om.oceanmasterid = n.oceanmasterid
    LEFT JOIN vessels v ON v.vesselid = om.VesselId
  WHERE ci.invoiceamount - ci.discountamount - ci.totalamountpaid > 0
  ORDER BY ci.invoicedate, ci.invoicenumber;
END //
DELIMITER ;
