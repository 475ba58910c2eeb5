DELIMITER //
-- The day book's customer receipts: the payments received from clients on the day.
CREATE PROCEDURE rptDayBookSelectCustomerReceipts(IN pdate DATE)
BEGIN
  SELECT p.DatePaid datepaid, p.paymentmode, p.paymentid, p.receiptnumber, p.amountpaid, IFNULL(c.clientname, '') clientname, p.clientid
  FROM clientpayments p LEFT JOIN clients c ON c.ClientId = p.clientid WHERE DATE(p.DatePaid) = pdate ORDER BY p.paymentid;
END //
DELIMITER ;
