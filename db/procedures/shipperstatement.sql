DELIMITER //
-- A shipper's statement for the period: its invoices (debits, paymentamountdue) and the payments and deposits it made
-- (credits, amountpaid), by date.
CREATE PROCEDURE shipperstatement(IN pdatefrom DATE, IN pdateto DATE, IN pshippingagentid INT)
BEGIN
  SELECT s.datepaid, s.invoicenumber, s.paymentamountdue, s.amountpaid, sa.shippingagentname, sa.shippingagentaddress, sa.shippingagentcity,
    sa.shippingagentphone, s.receiptnumber, s.invoicedate, s.paymentmode
  FROM (
    SELECT si.invoicedate datepaid, si.invoicenumber, si.invoiceamount paymentamountdue, 0 amountpaid, '' receiptnumber, si.invoicedate, 'INVOICE' paymentmode,
      si.shipperid, si.shipperinvoiceid k1, 0 k2
    FROM shipperinvoices si WHERE si.shipperid = pshippingagentid AND DATE(si.invoicedate) BETWEEN pdatefrom AND pdateto
    UNION ALL
    SELECT sp.datepaid, si.invoicenumber, 0, sp.amountpaid, sp.receiptnumber, si.invoicedate, sp.paymentmode, si.shipperid, si.shipperinvoiceid, sp.paymentid
    FROM shipperpayments sp JOIN shipperinvoices si ON si.shipperinvoiceid = sp.invoiceid
    WHERE si.shipperid = pshippingagentid AND DATE(sp.datepaid) BETWEEN pdatefrom AND pdateto
    UNION ALL
    SELECT cp.creditdatepaid, CONCAT('DEPOSIT ', IFNULL(om.BillOfLading, '')), 0, cp.creditamount, '', cp.creditdatepaid, cp.creditpaymode, cp.shippingagentid, 0, cp.creditpaymentid
    FROM shippercreditpayments cp LEFT JOIN oceanmasters om ON om.oceanmasterid = cp.masterid
    WHERE cp.shippingagentid = pshippingagentid AND DATE(cp.creditdatepaid) BETWEEN pdatefrom AND pdateto
  ) s INNER JOIN shippingagents sa ON sa.shippingagentid = s.shipperid
  ORDER BY DATE(s.datepaid), s.k1, s.k2;
END //
DELIMITER ;
