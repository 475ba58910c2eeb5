DELIMITER //
CREATE PROCEDURE selectshipperPaymentList(IN pdatefrom DATE, IN pdateto DATE)
BEGIN
  SELECT sp.paymentid, sp.amountdue paymentamountdue, sp.amountpaid, sp.amountdue - sp.amountpaid - sp.PrevDeposit balance, sp.datepaid, sp.userid paymentuserid,
    sp.paymentmode, si.shipperinvoiceid invoiceid, si.invoiceamount, si.oceanmasterid, IFNULL(om.BillOfLading, '') billoflading, si.shipperid shippingagentid,
    IFNULL(sa.shippingagentname, '') shippingagentname, IFNULL(sa.shippingagentaddress, '') shippingagentaddress, si.userid invoiceuserid, si.invoicenumber,
    si.invoicedate, si.invoicenotes, IF(si.totalamountpaid >= si.invoiceamount, 'PAID', 'PART PAYMENT') invoicestatus, si.totalamountpaid,
    si.invoiceamount - si.totalamountpaid amountdue
  FROM shipperpayments sp INNER JOIN shipperinvoices si ON si.shipperinvoiceid = sp.invoiceid
    LEFT JOIN oceanmasters om ON om.oceanmasterid = si.oceanmasterid
    LEFT JOIN shippingagents sa ON sa.shippingagentid = si.shipperid
  WHERE DATE(sp.datepaid) BETWEEN pdatefrom AND pdateto ORDER BY sp.datepaid, sp.paymentid;
END //
DELIMITER ;
