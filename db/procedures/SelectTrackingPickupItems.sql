DELIMITER //
-- The pick-up shipments (a PICKUP job, or a house whose container status is PICKUP) whose pick-up charges are still to
-- be paid, with their pick-up tracking (manifest sent, internal DO release, admin charges paid, its status): the pending
-- pick-up lists of BL Billing Status and of the consolidation monitoring (package.selectPickupItems()). The monitoring's
-- month list passes pdatefrom and pdateto (selectPickupItems(datfrm, datto)); that set cannot be served by the same
-- procedure (MySql.Data needs every declared parameter).
CREATE PROCEDURE SelectTrackingPickupItems()
BEGIN
  SELECT v.*, IFNULL(tp.ManifestSent, 0) ManifestSent, IFNULL(tp.InternalDORelease, 0) InternalDORelease,
    IFNULL(tp.AdminChargesPaid, 0) AdminChargesPaid, IFNULL(tp.ConsoStatus, '') ConsoStatus
  FROM vwpackagemonitoring v
  JOIN norrarix n ON n.norrarixid = v.norrarixid
  LEFT JOIN trackingpickup tp ON tp.NorrarixID = v.norrarixid
  WHERE (v.JobType = 'PICKUP' OR n.ContainerStatus = 'PICKUP') AND v.TrackingStatus <> 'CONSOL CHARGES PAID'
  ORDER BY v.ETA, v.HouseBillOfLading;
END //
DELIMITER ;
