DELIMITER //
CREATE PROCEDURE clientinvoicepayments(IN pinvoiceid INT)
BEGIN
  SELECT IFNULL(c.clientname, '') clientname, IFNULL(c.clientaddress, '') clientaddress, IFNULL(c.clientphone, '') clientphone, ci.invoicenumber, ci.invoiceamount,
    ci.invoiceamount - ci.discountamount - ci.totalamountpaid amountdue, ci.totalamountpaid, ci.invoicedate,
    IF(ci.totalamountpaid >= ci.invoiceamount - ci.discountamount, 'PAID', 'UNPAID') invoicestatus, IFNULL(iu.fullname, '') invoiceby,
    p.totalamount paymentamountdue, p.amountpaid, p.totalamount - p.amountpaid balance, p.paymentmode, p.DatePaid datepaid, p.receiptnumber,
    IFNULL(om.ContainerNumber, '') containernumber, IFNULL(om.BillOfLading, '') billoflading, IFNULL(n.HouseBillOfLading, '') housebilloflading,
    IFNULL(n.trackingstatus, '') trackingstatus, IFNULL(pu.fullname, '') paymentuser, IFNULL(c.clientcity, '') clientcity
  FROM clientpayments p
    INNER JOIN clientinvoices ci ON ci.clientinvoiceid = p.invoiceid
    LEFT JOIN clients c ON c.ClientId = ci.clientid
    LEFT JOIN norrarix n ON n.norrarixid = ci.houseid
    LEFT JOIN oceanmasters om ON om.oceanmasterid = n.oceanmasterid
    LEFT JOIN users iu ON iu.userid = ci.userid
    LEFT JOIN users pu ON pu.userid = p.userid
  WHERE p.invoiceid = pinvoiceid
  ORDER BY p.DatePaid;
END //
DELIMITER ;
