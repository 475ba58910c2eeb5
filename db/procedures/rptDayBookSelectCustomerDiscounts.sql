DELIMITER //
-- The day book's discounts given to clients on their invoices on the day.
CREATE PROCEDURE rptDayBookSelectCustomerDiscounts(IN pdate DATE)
BEGIN
  SELECT d.discountdatepaid datepaid, 'DISCOUNT' paymentmode, d.clientdiscountid paymentid, IFNULL(i.invoicenumber, '') receiptnumber, d.discountamount amountpaid,
    IFNULL(c.clientname, '') clientname, d.clientid
  FROM clientdiscounts d LEFT JOIN clients c ON c.ClientId = d.clientid LEFT JOIN clientinvoices i ON i.clientinvoiceid = d.invoiceid
  WHERE DATE(d.discountdatepaid) = pdate ORDER BY d.clientdiscountid;
END //
DELIMITER ;
