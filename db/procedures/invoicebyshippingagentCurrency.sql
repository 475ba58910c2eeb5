DELIMITER //
CREATE PROCEDURE invoicebyshippingagentCurrency(IN pinvoiceid1 INT)
BEGIN
  SELECT si.invoicenumber, IFNULL(om.BillOfLading, '') billoflading, IFNULL(om.ContainerNumber, '') ContainerNumber, IFNULL(sa.shippingagentname, '') shippingagentname,
    si.invoiceamount, IFNULL(v.vesselname, '') vesselname, IFNULL(om.Voyage, '') voyage, IFNULL(p.portname, '') portofloading, om.ETA eta, om.SailingDate sailingdate,
    IFNULL(om.ContainerNumber, '') containernumber, DATE_FORMAT(si.invoicedate, '%d/%m/%Y') datepaid,
    IFNULL((SELECT n.ContainerStatus FROM norrarix n WHERE n.oceanmasterid = si.oceanmasterid ORDER BY n.norrarixid LIMIT 1), '') ContainerStatus,
    IFNULL(fc.currencysymbol, '') CurrencySymbol, IF(si.CurrencyRate = 0, 1, si.CurrencyRate) CurrencyRate, IFNULL(sa.shippingagentaddress, '') shippingagentAddress,
    si.invoicenotes Notes, IFNULL(sa.shippingagentcity, '') shippingagentcity
  FROM shipperinvoices si
    LEFT JOIN oceanmasters om ON om.oceanmasterid = si.oceanmasterid
    LEFT JOIN shippingagents sa ON sa.shippingagentid = si.shipperid
    LEFT JOIN vessels v ON v.vesselid = om.VesselId
    LEFT JOIN ports p ON p.portid = om.PortOfLoadingId
    LEFT JOIN freightcurrencies fc ON fc.freightcurrencyid = si.CurrencyId
  WHERE si.shipperinvoiceid = pinvoiceid1;
END //
DELIMITER ;
