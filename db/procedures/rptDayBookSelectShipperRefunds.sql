DELIMITER //
-- The day book's refunds paid to shippers on the day.
CREATE PROCEDURE rptDayBookSelectShipperRefunds(IN pdate DATE)
BEGIN
  SELECT r.refundpaymentid, IFNULL(sa.shippingagentname, '') shippingagentname, r.amountpaid creditamount, r.datepaid refunddatepaid, r.shippingagentid
  FROM shippingagentrefundpayments r LEFT JOIN shippingagents sa ON sa.shippingagentid = r.shippingagentid WHERE DATE(r.datepaid) = pdate ORDER BY r.refundpaymentid;
END //
DELIMITER ;
