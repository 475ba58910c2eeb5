DELIMITER //
-- Client Payments: the money received from customers in the period (their receipts, clientpayments), one row a receipt
-- with its customer, the house it paid for and the month it came in.
CREATE PROCEDURE SelectClientPaymentsByDateGroup(IN pDateFrom DATE, IN pDateTo DATE)
BEGIN
  SELECT IFNULL(c.clientname, '') clientname, p.DatePaid datepaid, p.amountpaid, IFNULL(i.invoicenumber, p.receiptnumber) Item,
    IFNULL(n.HouseBillOfLading, '') HousebillofLading, IFNULL(om.ContainerMix, '') ContainerMix, MONTHNAME(p.DatePaid) MonthPaid, YEAR(p.DatePaid) YearPaid,
    p.clientid ClientID, IFNULL(c.clientname, '') LastName, IFNULL(fc.currencysymbol, '') currencysymbol
  FROM clientpayments p
    LEFT JOIN clients c ON c.ClientId = p.clientid
    LEFT JOIN clientinvoices i ON i.clientinvoiceid = p.invoiceid
    LEFT JOIN norrarix n ON n.norrarixid = p.norrarixid
    LEFT JOIN oceanmasters om ON om.oceanmasterid = n.oceanmasterid
    LEFT JOIN freightcurrencies fc ON fc.freightcurrencyid = IF(p.CurrencyId <> 0, p.CurrencyId, i.freightcurrencyid)
  WHERE DATE(p.DatePaid) BETWEEN pDateFrom AND pDateTo AND p.amountpaid <> 0
  ORDER BY p.DatePaid, c.clientname, p.paymentid;
END //
DELIMITER ;
