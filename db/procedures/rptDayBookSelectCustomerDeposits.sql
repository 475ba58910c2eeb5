DELIMITER //
-- The day book's customer deposits received on the day.
CREATE PROCEDURE rptDayBookSelectCustomerDeposits(IN pdate DATE)
BEGIN
  SELECT d.creditdatepaid, IFNULL(c.clientname, '') clientname, d.creditpaymentid, d.creditamount, d.clientid
  FROM clientcreditpayments d LEFT JOIN clients c ON c.ClientId = d.clientid WHERE DATE(d.creditdatepaid) = pdate ORDER BY d.creditpaymentid;
END //
DELIMITER ;
