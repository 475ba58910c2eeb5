DELIMITER //
-- Payments to the lines made in the period.
CREATE PROCEDURE selectFreightLinePayments(IN pDateFrom DATE, IN pDateTo DATE)
BEGIN
  SELECT p.paymentid, p.amountdue paymentamountdue, p.amountpaid, p.amountdue - p.amountpaid balance, p.datepaid, p.userid paymentuserid, p.paymentmode,
    f.houseID norrarixid, om.ETA, om.BillOfLading BillofLading, om.BookingNumber, om.ContainerNumber Containernumber, n.HouseBillOfLading housebilloflading,
    n.clientid, IFNULL(c.clientname, '') ClientName, f.freightid FreightID, f.freight Freight, IFNULL(fc.currencysymbol, '') Currencysymbol, f.LineFreight
  FROM freightpayments p
    INNER JOIN freights f ON f.freightid = p.freightid
    INNER JOIN norrarix n ON n.norrarixid = f.houseID
    INNER JOIN oceanmasters om ON om.oceanmasterid = n.oceanmasterid
    LEFT JOIN clients c ON c.ClientId = n.clientid
    LEFT JOIN freightcurrencies fc ON fc.freightcurrencyid = f.FreightCurrencyid
  WHERE p.PaymentType = 'LINE' AND DATE(p.datepaid) BETWEEN pDateFrom AND pDateTo
  ORDER BY p.datepaid, p.paymentid;
END //
DELIMITER ;
