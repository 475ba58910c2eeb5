DELIMITER //
-- The day book's bills paid: the payments made on vendor bills on the day.
CREATE PROCEDURE rptDayBookBillPayments(IN pdate DATE)
BEGIN
  SELECT p.DatePaid billdatepaid, IFNULL(ch.chargename, b.billDescription) expensesdescription, IFNULL(sa.shippingagentname, '') shippingagentname,
    p.amountpaid billamountpaid, b.billinvoicenumber, p.id paymentid
  FROM billpayments p INNER JOIN bills b ON b.billid = p.billid LEFT JOIN charges ch ON ch.chargeid = b.chargeid
    LEFT JOIN shippingagents sa ON sa.shippingagentid = b.vendorid
  WHERE DATE(p.DatePaid) = pdate ORDER BY p.id;
END //
DELIMITER ;
