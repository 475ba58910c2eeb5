DELIMITER //
-- Read by the invoice preview (UIInvoiceTransport) under pinvoiceid; UITransportInvoice, which passes pinvoiceid1, is opened by no screen.
CREATE PROCEDURE invoicebyclientTransport(IN pinvoiceid INT)
BEGIN
  SELECT ci.invoicenumber, IFNULL(om.BillOfLading, '') billoflading, IFNULL(n.HouseBillOfLading, '') housebilloflading, IFNULL(om.ContainerNumber, '') ContainerNumber,
    IFNULL(c.clientname, '') ClientName, ci.invoiceamount, IFNULL(v.vesselname, '') vesselname, IFNULL(om.Voyage, '') voyage, om.ETA eta, om.SailingDate sailingdate,
    ci.invoicedate, IFNULL(om.SealNumber, '') sealnumber, ci.supplementary, IFNULL(c.clientnumber, '') clientnumber, IFNULL(c.clientaddress, '') clientaddress,
    IFNULL(c.clientcity, '') clientcity, IFNULL(om.CEPSRotation, '') cepsrotation, om.NoOfUnits NoofUnits, IFNULL(ct.containertypename, '') containertypename,
    ci.invoicenotes, IFNULL(om.JobNumber, '') JobNumber, IFNULL(om.JobType, '') JobType, IFNULL(sl.shippinglinename, '') shippinglineName,
    IFNULL(n.JobDescription, '') JobDescription, IFNULL(om.ContainerMix, '') ContainerMix, om.GrossWeight, ci.TotalLevy,
    IFNULL(fc.currencysymbol, '') CurrencySymbol, IFNULL(fc.freightcurrency, '') Currencyname, ci.currencyrate exchangerate,
    ci.discountamount DiscountAmount, ci.invoiceamount - ci.discountamount - ci.totalamountpaid TotalAmountDue, ci.totalamountpaid,
    IFNULL(n.ReferenceNumber, '') ReferenceNumber, IFNULL(dp.portname, '') dischargeport, IFNULL(lp.portname, '') loadingport, ci.InvoiceType, IFNULL(c.TIN, '') TIN
  FROM clientinvoices ci
    LEFT JOIN norrarix n ON n.norrarixid = ci.houseid
    LEFT JOIN oceanmasters om ON om.oceanmasterid = n.oceanmasterid
    LEFT JOIN clients c ON c.ClientId = ci.clientid
    LEFT JOIN vessels v ON v.vesselid = om.VesselId
    LEFT JOIN containertypes ct ON ct.containertypeid = om.ContainerTypeID
    LEFT JOIN shippinglines sl ON sl.shippinglineid = om.ShippingLineId
    LEFT JOIN freightcurrencies fc ON fc.freightcurrencyid = ci.freightcurrencyid
    LEFT JOIN ports dp ON dp.portid = om.PortOfDischargeId
    LEFT JOIN ports lp ON lp.portid = om.PortOfLoadingId
  WHERE ci.clientinvoiceid = pinvoiceid;
END //
DELIMITER ;
