DELIMITER //
-- The freight documents filed in the box files whose number holds the text.
CREATE PROCEDURE selectDocumentInventory(IN pFileNo VARCHAR(50))
BEGIN
  SELECT IFNULL(c.clientname, '') ClientName, f.DateReceived, om.BookingNumber, f.DateReleased, IFNULL(ci.due, 0) customerAmtDue, om.BoxFileNo, om.BillOfLading BillofLading, f.freight Freight
  FROM freights f
    INNER JOIN norrarix n ON n.norrarixid = f.houseID
    INNER JOIN oceanmasters om ON om.oceanmasterid = n.oceanmasterid
    LEFT JOIN clients c ON c.ClientId = n.clientid
    LEFT JOIN (SELECT houseid, SUM(invoiceamount - totalamountpaid) due FROM freightinvoices GROUP BY houseid) ci ON ci.houseid = f.houseID
  WHERE om.BoxFileNo LIKE CONCAT('%', IFNULL(pFileNo, ''), '%')
  ORDER BY om.BoxFileNo, f.freightid;
END //
DELIMITER ;
