DELIMITER //
-- "Change status to delivered" on the invoice screen: the house BL is delivered today and its file ready for billing, so it
-- enters BL Billing Status.
CREATE PROCEDURE rptInvoiceDeliveredStatus(IN phouseid INT)
BEGIN
  INSERT INTO trackingrelease (norrarixid, delivered, datedelivered, ReadyForBilling, DateUpdated, DateClosed)
  VALUES (phouseid, 1, NOW(), 1, NOW(), NOW())
  ON DUPLICATE KEY UPDATE delivered = 1, datedelivered = IFNULL(datedelivered, NOW()), ReadyForBilling = 1, DateUpdated = NOW(), DateClosed = IFNULL(DateClosed, NOW());
  UPDATE norrarix SET trackingstatus = 'Delivered' WHERE norrarixid = phouseid;
END //
DELIMITER ;
