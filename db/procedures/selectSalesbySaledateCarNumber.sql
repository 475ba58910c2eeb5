DELIMITER //
-- Vehicle Sales / Expenses, sales by customer: each transport sale of the period (Sale screen) with its truck and the client
-- it was sold to (its invoice's client, else the client of the log book job of its BL); pRefNo (a BL) and pVehicleNo (a truck)
-- narrow it when given.
CREATE PROCEDURE selectSalesbySaledateCarNumber(IN pdate1 DATE, IN pdate2 DATE, IN pRefNo VARCHAR(100), IN pVehicleNo VARCHAR(50))
BEGIN
  SELECT IFNULL(ic.clientname, IFNULL((SELECT c.clientname FROM logbook l JOIN clients c ON c.ClientId = l.ClientID
      WHERE s.BillofLading <> '' AND l.Billoflading = s.BillofLading ORDER BY l.logID LIMIT 1), '')) clientname,
    s.vehiclenumber carnumber, s.saledate, s.saleamount
  FROM sales s
    LEFT JOIN clientinvoices ci ON ci.clientinvoiceid = s.InvoiceID AND s.InvoiceID <> 0
    LEFT JOIN clients ic ON ic.ClientId = ci.clientid
  WHERE s.saledate BETWEEN pdate1 AND pdate2 AND (IFNULL(pRefNo, '') = '' OR s.BillofLading = pRefNo)
    AND (IFNULL(pVehicleNo, '') = '' OR s.vehiclenumber = pVehicleNo)
  ORDER BY s.vehiclenumber, s.saledate, s.saleid;
END //
DELIMITER ;
