DELIMITER //
-- The admin (processing) fees clients paid in the period.
CREATE PROCEDURE selectFreightProcessingFeesPaid(IN pDate1 DATE, IN pDate2 DATE)
BEGIN
  SELECT p.processID, p.amountpaid Amountpaid, p.datepaid datePaid, p.paymentmode, p.PlacePaid, f.freightid, n.clientid clientID, IFNULL(c.clientname, '') clientName,
    IFNULL(c.clientnumber, '') ClientNumber, om.BillOfLading BillofLading, om.BookingNumber
  FROM freightprocessingpayments p
    INNER JOIN freights f ON f.freightid = p.freightid
    INNER JOIN norrarix n ON n.norrarixid = f.houseID
    INNER JOIN oceanmasters om ON om.oceanmasterid = n.oceanmasterid
    LEFT JOIN clients c ON c.ClientId = n.clientid
  WHERE p.datepaid BETWEEN pDate1 AND pDate2
  ORDER BY p.datepaid, p.processID;
END //
DELIMITER ;
