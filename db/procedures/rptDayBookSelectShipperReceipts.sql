DELIMITER //
-- The day book's shipper receipts: the payments received from shippers on their invoices on the day.
CREATE PROCEDURE rptDayBookSelectShipperReceipts(IN pdate DATE)
BEGIN
  SELECT p.datepaid, p.paymentmode, p.paymentid, p.receiptnumber, p.amountpaid, IFNULL(sa.shippingagentname, '') shippingagentname, p.shipperid shippingagentid
  FROM shipperpayments p LEFT JOIN shippingagents sa ON sa.shippingagentid = p.shipperid WHERE DATE(p.datepaid) = pdate ORDER BY p.paymentid;
END //
DELIMITER ;
