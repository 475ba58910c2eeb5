DELIMITER //
-- Unpaid processing fees whose booking number, bill of lading or client matches pvar.
CREATE PROCEDURE selectFreightProcessingFeesNotPaidObject(IN pvar VARCHAR(100))
BEGIN
  SELECT 0 processID, 0.00 Amountpaid, DATE('2000-01-01') datePaid, '' paymentmode, f.freightid, IFNULL(c.ClientId, 0) clientID,
    IFNULL(c.clientname, '') clientName, IFNULL(c.clientnumber, '') ClientNumber, IFNULL(om.BillOfLading, '') BillofLading, IFNULL(om.BookingNumber, '') BookingNumber
  FROM freights f
    LEFT JOIN freightprocessingpayments p ON p.freightid = f.freightid
    LEFT JOIN norrarix n ON n.norrarixid = f.houseID
    LEFT JOIN oceanmasters om ON om.oceanmasterid = n.oceanmasterid
    LEFT JOIN clients c ON c.ClientId = n.clientid
  WHERE p.processID IS NULL AND (om.BookingNumber LIKE CONCAT('%', pvar, '%') OR om.BillOfLading LIKE CONCAT('%', pvar, '%')
    OR n.HouseBillOfLading LIKE CONCAT('%', pvar, '%') OR c.clientname LIKE CONCAT('%', pvar, '%'))
  ORDER BY f.freightid;
END //
DELIMITER ;
