DELIMITER //
-- The shipper's invoices with an amount still due.
CREATE PROCEDURE selectopenshipperinvoices(IN pshipperid INT)
BEGIN
  SELECT si.shipperinvoiceid invoiceId, si.invoiceamount, si.oceanmasterid, IFNULL(om.BillOfLading, '') billoflading, si.shipperid shippingagentid, si.userid,
    si.invoicenumber, si.invoicedate, si.invoicenotes, IF(si.totalamountpaid > 0, 'PART PAYMENT', 'UNPAID') invoicestatus, si.totalamountpaid,
    si.invoiceamount - si.totalamountpaid amountdue
  FROM shipperinvoices si LEFT JOIN oceanmasters om ON om.oceanmasterid = si.oceanmasterid
  WHERE si.shipperid = pshipperid AND si.invoiceamount > si.totalamountpaid
  ORDER BY si.invoicedate, si.shipperinvoiceid;
END //
DELIMITER ;
