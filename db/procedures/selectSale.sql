DELIMITER //
CREATE PROCEDURE selectSale(IN pdate1 DATE, IN pdate2 DATE)
BEGIN
  SELECT s.saleid, s.transid, s.saledate, IFNULL(d.transportdestination, '') destination, IFNULL(u.fullname, '') fullname, s.saleamount, s.paymode,
    s.saledescription, '' Description, s.vehiclenumber, s.BillofLading, IFNULL(o.transportdestination, '') Origin
  FROM sales s
    LEFT JOIN transportdestination d ON d.transportdestinationID = s.Destinationid
    LEFT JOIN transportdestination o ON o.transportdestinationID = s.OriginID
    LEFT JOIN users u ON u.userid = s.userid
  WHERE s.saledate BETWEEN pdate1 AND pdate2
  ORDER BY s.saledate, s.saleid;
END //
DELIMITER ;
