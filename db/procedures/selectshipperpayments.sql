DELIMITER //
-- The payments made on the shipper's invoices, with their invoice.
CREATE PROCEDURE selectshipperpayments(IN pshipperid INT)
BEGIN
  SELECT sp.paymentid, sp.amountdue paymentamountdue, sp.amountpaid, sp.amountdue - sp.amountpaid - sp.PrevDeposit balance, sp.datepaid, sp.userid paymentuserid,
    sp.paymentmode, NULL chequeid, sp.chequenumber number, si.shipperinvoiceid invoiceid, si.invoiceamount, si.oceanmasterid, IFNULL(om.BillOfLading, '') billoflading,
    si.shipperid, si.userid invoiceuserid, si.invoicenumber, si.invoicedate, si.invoicenotes, IF(si.totalamountpaid >= si.invoiceamount, 'PAID', 'PART PAYMENT') invoicestatus,
    si.totalamountpaid, si.invoiceamount - si.totalamountpaid amountdue
  FROM shipperpayments sp INNER JOIN shipperinvoices si ON si.shipperinvoiceid = sp.invoiceid
    LEFT JOIN oceanmasters om ON om.oceanmasterid = si.oceanmasterid
  WHERE si.shipperid = pshipperid ORDER BY sp.datepaid, sp.paymentid;
END //
DELIMITER ;
