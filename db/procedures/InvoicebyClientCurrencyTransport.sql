DELIMITER //
CREATE PROCEDURE InvoicebyClientCurrencyTransport(IN pinvoiceid INT)
BEGIN
  SELECT e.invoicenumber, IFNULL(om.BillOfLading, '') billoflading, IFNULL(n.HouseBillOfLading, '') housebilloflading,
    IFNULL(om.ContainerNumber, '') ContainerNumber, IFNULL(c.clientname, '') ClientName, e.invoiceamount, IFNULL(v.vesselname, '') vesselname,
    IFNULL(om.Voyage, '') voyage, IFNULL(lp.portname, '') portofloading, om.ETA eta, om.SailingDate sailingdate, IFNULL(n.ContainerStatus, '') ContainerStatus,
    IFNULL(fc.currencysymbol, '') CurrencySymbol, e.currencyrate CurrencyRate, IFNULL(c.clientnumber, '') Clientnumber, IFNULL(c.clientaddress, '') ClientAddress,
    IFNULL(n.notes, '') Notes, om.NoOfUnits NoOfUnits, IFNULL(ct.containertypename, '') containertypename, IFNULL(om.JobType, '') JobType,
    IFNULL(c.clientcity, '') ClientCity, om.GrossWeight, e.invoicedate, IFNULL(n.JobDescription, '') JobDescription, IFNULL(om.JobNumber, '') JobNumber,
    IFNULL(sl.shippinglinename, '') Shippinglinename, IFNULL(om.ContainerMix, '') ContainerMix, IFNULL(dp.portname, '') Dischargeport,
    IFNULL(c.clientcountry, '') Clientcountry, e.currencyrate Exchangerate, e.totaltax, e.TotalLevy, e.invoicenotes, e.totalamountpaid, e.invoiceamount - e.discountamount - e.totalamountpaid amountdue, e.supplementary Supplementary, IFNULL(c.TIN, '') TIN,
    IFNULL(om.BookingNumber, '') BookingNumber, om.masterStamp MasterStamp, IFNULL(lp.portname, '') loadingport, IFNULL(dp.portname, '') dischargeport
  FROM clientinvoices e
    LEFT JOIN norrarix n ON n.norrarixid = e.houseid
    LEFT JOIN oceanmasters om ON om.oceanmasterid = n.oceanmasterid
    LEFT JOIN clients c ON c.ClientId = e.clientid
    LEFT JOIN vessels v ON v.vesselid = om.VesselId
    LEFT JOIN containertypes ct ON ct.containertypeid = om.ContainerTypeID
    LEFT JOIN shippinglines sl ON sl.shippinglineid = om.ShippingLineId
    LEFT JOIN freightcurrencies fc ON fc.freightcurrencyid = e.freightcurrencyid
    LEFT JOIN ports dp ON dp.portid = om.PortOfDischargeId
    LEFT JOIN ports lp ON lp.portid = om.PortOfLoadingId
  WHERE e.clientinvoiceid = pinvoiceid;
END //
DELIMITER ;
