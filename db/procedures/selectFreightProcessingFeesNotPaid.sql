DELIMITER //
-- Freights of the period whose processing fee the client has not paid yet.
CREATE PROCEDURE selectFreightProcessingFeesNotPaid(IN pDate1 DATE, IN pDate2 DATE)
BEGIN
  SELECT 0 processID, 0.00 Amountpaid, DATE('2000-01-01') datePaid, '' paymentmode, f.freightid, IFNULL(c.ClientId, 0) clientID,
    IFNULL(c.clientname, '') clientName, IFNULL(c.clientnumber, '') ClientNumber, IFNULL(om.BillOfLading, '') BillofLading, IFNULL(om.BookingNumber, '') BookingNumber
  FROM freights f
    LEFT JOIN freightprocessingpayments p ON p.freightid = f.freightid
    LEFT JOIN norrarix n ON n.norrarixid = f.houseID
    LEFT JOIN oceanmasters om ON om.oceanmasterid = n.oceanmasterid
    LEFT JOIN clients c ON c.ClientId = n.clientid
  WHERE p.processID IS NULL AND DATE(IFNULL(f.FreightDate, f.freightstamp)) BETWEEN pDate1 AND pDate2
  ORDER BY f.freightid;
END //
DELIMITER ;
