DELIMITER //
-- The day book's refunds paid to clients on the day.
CREATE PROCEDURE rptDayBookSelectCustomerRefunds(IN pdate DATE)
BEGIN
  SELECT r.refundid refundpaymentid, IFNULL(c.clientname, '') clientname, r.amountpaid creditamount, r.datepaid refunddatepaid, r.clientid
  FROM clientrefundpayments r LEFT JOIN clients c ON c.ClientId = r.clientid WHERE DATE(r.datepaid) = pdate ORDER BY r.refundid;
END //
DELIMITER ;
