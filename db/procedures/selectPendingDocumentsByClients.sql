DELIMITER //
-- A client's freight documents not released yet, with what was invoiced and is still owed.
CREATE PROCEDURE selectPendingDocumentsByClients(IN pClientID INT)
BEGIN
  SELECT IFNULL(f.FreightDate, DATE(f.freightstamp)) FreightDate, IFNULL(ci.due, 0) amountdue, IFNULL(ci.paid, 0) totalamountpaid, IFNULL(ci.invoiced, 0) invoiceamount,
    IFNULL(fc.currencysymbol, '') currencysymbol, IFNULL(c.clientname, '') clientname, om.BoxFileNo, om.BillOfLading, om.BookingNumber
  FROM freights f
    INNER JOIN norrarix n ON n.norrarixid = f.houseID
    INNER JOIN oceanmasters om ON om.oceanmasterid = n.oceanmasterid
    LEFT JOIN clients c ON c.ClientId = n.clientid
    LEFT JOIN freightcurrencies fc ON fc.freightcurrencyid = f.FreightCurrencyid
    LEFT JOIN (SELECT houseid, SUM(invoiceamount) invoiced, SUM(totalamountpaid) paid, SUM(invoiceamount - totalamountpaid) due FROM freightinvoices GROUP BY houseid) ci ON ci.houseid = f.houseID
  WHERE f.DocReleased = 0 AND n.clientid = pClientID
  ORDER BY f.FreightDate, f.freightid;
END //
DELIMITER ;
