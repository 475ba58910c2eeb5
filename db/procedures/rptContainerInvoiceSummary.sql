DELIMITER //
-- The shipper invoices of the masters due (ETA) in the period, by container: what each shipper was billed, paid and owes.
CREATE PROCEDURE rptContainerInvoiceSummary(IN pdatefrom DATE, IN pdateto DATE)
BEGIN
  SELECT om.ContainerNumber Containernumber, SUM(si.invoiceamount) invoice, IFNULL(sa.shippingagentname, '') shippingagentname, SUM(si.totalamountpaid) amountpaid,
    SUM(si.invoiceamount - si.totalamountpaid) amountdue, om.ETA eta
  FROM shipperinvoices si INNER JOIN oceanmasters om ON om.oceanmasterid = si.oceanmasterid LEFT JOIN shippingagents sa ON sa.shippingagentid = si.shipperid
  WHERE om.ETA BETWEEN pdatefrom AND pdateto
  GROUP BY om.oceanmasterid, om.ContainerNumber, om.ETA, si.shipperid, sa.shippingagentname ORDER BY om.ETA, om.ContainerNumber;
END //
DELIMITER ;
