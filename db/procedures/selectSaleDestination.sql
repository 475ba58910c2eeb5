DELIMITER //
-- Destination Sales: the transport sales of the period (sales, as selectSale lists them) with the customer invoiced, by
-- destination.
CREATE PROCEDURE selectSaleDestination(IN pdate1 DATE, IN pdate2 DATE)
BEGIN
  SELECT s.saledate, s.vehiclenumber vehicleNumber, IFNULL(c.clientname, '') clientname, s.paymode, s.BillofLading, IFNULL(u.fullname, '') fullname, '' description,
    s.saledescription, s.saleamount, IFNULL(d.transportdestination, '') Destination, IFNULL(o.transportdestination, '') Origin
  FROM sales s
    LEFT JOIN transportdestination d ON d.transportdestinationID = s.Destinationid
    LEFT JOIN transportdestination o ON o.transportdestinationID = s.OriginID
    LEFT JOIN users u ON u.userid = s.userid
    LEFT JOIN clientinvoices ci ON ci.clientinvoiceid = s.InvoiceID AND s.InvoiceID <> 0
    LEFT JOIN clients c ON c.ClientId = ci.clientid
  WHERE s.saledate BETWEEN pdate1 AND pdate2
  ORDER BY Destination, s.saledate, s.saleid;
END //
DELIMITER ;
