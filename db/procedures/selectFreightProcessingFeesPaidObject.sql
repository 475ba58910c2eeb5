DELIMITER //
-- The admin (processing) fees paid on a bill of lading, document number or client holding the text.
CREATE PROCEDURE selectFreightProcessingFeesPaidObject(IN pvar VARCHAR(100))
BEGIN
  SELECT p.processID, p.amountpaid Amountpaid, p.datepaid datePaid, p.paymentmode, p.PlacePaid, f.freightid, n.clientid clientID, IFNULL(c.clientname, '') clientName,
    IFNULL(c.clientnumber, '') ClientNumber, om.BillOfLading BillofLading, om.BookingNumber
  FROM freightprocessingpayments p
    INNER JOIN freights f ON f.freightid = p.freightid
    INNER JOIN norrarix n ON n.norrarixid = f.houseID
    INNER JOIN oceanmasters om ON om.oceanmasterid = n.oceanmasterid
    LEFT JOIN clients c ON c.ClientId = n.clientid
  WHERE (om.BillOfLading LIKE CONCAT('%', pvar, '%') OR om.BookingNumber LIKE CONCAT('%', pvar, '%') OR c.clientname LIKE CONCAT('%', pvar, '%'))
  ORDER BY p.datepaid, p.processID;
END //
DELIMITER ;
