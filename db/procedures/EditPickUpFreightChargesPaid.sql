DELIMITER //
-- BL Billing Status, pick-up list: a house's pick-up admin charges paid (or not) and the date, kept on its pick-up
-- tracking (a row is made for a house that has none). Paid, the house takes the status handed (CONSOL CHARGES PAID) on
-- its tracking and on the house, which takes it off the pending pick-up list (SelectTrackingPickupItems).
CREATE PROCEDURE EditPickUpFreightChargesPaid(IN pNorrarixID INT, IN pAdminChargesPaid TINYINT, IN pTrackingStatus VARCHAR(100),
  IN pUserID INT, IN pDateUpdated DATETIME, IN pDatePaid DATETIME)
BEGIN
  INSERT INTO trackingpickup (NorrarixID, AdminChargesPaid, DateChargesPaid, ConsoStatus, UserID, DateUpdated)
  VALUES (pNorrarixID, pAdminChargesPaid, pDatePaid, IF(pAdminChargesPaid, pTrackingStatus, ''), pUserID, pDateUpdated)
  ON DUPLICATE KEY UPDATE AdminChargesPaid = pAdminChargesPaid, DateChargesPaid = pDatePaid,
    ConsoStatus = IF(pAdminChargesPaid, pTrackingStatus, ConsoStatus), UserID = pUserID, DateUpdated = pDateUpdated;
  UPDATE norrarix SET trackingstatus = pTrackingStatus WHERE norrarixid = pNorrarixID AND pAdminChargesPaid;
END //
DELIMITER ;
