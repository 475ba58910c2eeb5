DELIMITER //
CREATE PROCEDURE selectFreightOustandingInvoices()
BEGIN
  SELECT fi.invoicenumber, IFNULL(om.BillOfLading, '') billoflading, IFNULL(n.HouseBillOfLading, '') housebilloflading, IFNULL(om.ContainerNumber, '') ContainerNumber,
    IFNULL(c.clientname, '') ClientName, fi.invoiceamount, IFNULL(v.vesselname, '') vesselname, IFNULL(om.Voyage, '') voyage, om.ETA eta, om.SailingDate sailingdate,
    fi.invoicedate, IFNULL(om.SealNumber, '') sealnumber, fi.supplementary, IFNULL(c.clientaddress, '') Clientaddress, fi.invoiceamount - fi.totalamountpaid amountdue,
    fi.totalamountpaid, IFNULL(fc.currencysymbol, '') currencysymbol, IFNULL(om.BookingNumber, '') BookingNumber, IFNULL(om.BoxFileNo, '') BoxFileNo, fi.exchangeRate,
    MONTH(fi.invoicedate) InvoiceMonth, YEAR(fi.invoicedate) InvoiceYear, fi.InvoiceType
  FROM freightinvoices fi
    LEFT JOIN clients c ON c.ClientId = fi.clientid
    LEFT JOIN norrarix n ON n.norrarixid = fi.houseid
    LEFT JOIN oceanmasters om ON om.oceanmasterid = n.oceanmasterid
    LEFT JOIN freightcurrencies fc ON fc.freightcurrencyid = fi.freightcurrencyid
    LEFT JOIN vessels v ON v.vesselid = om.VesselId
  WHERE fi.invoiceamount - fi.totalamountpaid > 0
  ORDER BY fi.invoicedate;
END //
DELIMITER ;
