DELIMITER //
-- Vehicle Sales / Expenses, transport sales: each sale of the period with its truck, client (its invoice's, else the log book
-- job's of its BL), payment mode, user, route and description; pRefNo (a BL) and pVehicleNo (a truck) narrow it when given.
CREATE PROCEDURE selectSaleCarNumber(IN pdate1 DATE, IN pdate2 DATE, IN pRefNo VARCHAR(100), IN pVehicleNo VARCHAR(50))
BEGIN
  SELECT s.saledate, s.vehiclenumber vehicleNumber,
    IFNULL(ic.clientname, IFNULL((SELECT c.clientname FROM logbook l JOIN clients c ON c.ClientId = l.ClientID
      WHERE s.BillofLading <> '' AND l.Billoflading = s.BillofLading ORDER BY l.logID LIMIT 1), '')) clientname,
    s.paymode, s.BillofLading, IFNULL(u.fullname, '') fullname, CONCAT(IFNULL(o.transportdestination, ''), ' - ', IFNULL(d.transportdestination, '')) description,
    s.saledescription, s.saleamount, IFNULL(d.transportdestination, '') Destination, IFNULL(o.transportdestination, '') Origin
  FROM sales s
    LEFT JOIN clientinvoices ci ON ci.clientinvoiceid = s.InvoiceID AND s.InvoiceID <> 0
    LEFT JOIN clients ic ON ic.ClientId = ci.clientid
    LEFT JOIN transportdestination d ON d.transportdestinationID = s.Destinationid
    LEFT JOIN transportdestination o ON o.transportdestinationID = s.OriginID
    LEFT JOIN users u ON u.userid = s.userid
  WHERE s.saledate BETWEEN pdate1 AND pdate2 AND (IFNULL(pRefNo, '') = '' OR s.BillofLading = pRefNo)
    AND (IFNULL(pVehicleNo, '') = '' OR s.vehiclenumber = pVehicleNo)
  ORDER BY s.saledate, s.saleid;
END //
DELIMITER ;
