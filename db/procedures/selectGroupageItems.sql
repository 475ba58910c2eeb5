DELIMITER //
-- Track Conso Shipment, groupage page: the houses of consolidation (groupage) jobs, or houses whose container status is
-- CONSOLIDATION, not yet delivered, billed or paid, with their free hand tracking (manifest sent, internal DO release,
-- admin charges paid, its status), in the row shape of SelectTrackingPickupItems (package.selectGroupageItems).
CREATE PROCEDURE selectGroupageItems()
BEGIN
  SELECT v.*, IFNULL(tc.ManifestSent, 0) ManifestSent, IFNULL(tc.InternalDORelease, 0) InternalDORelease,
    IFNULL(tc.AdminChargesPaid, 0) AdminChargesPaid, IFNULL(tc.ConsoStatus, '') ConsoStatus
  FROM vwpackagemonitoring v
  JOIN norrarix n ON n.norrarixid = v.norrarixid
  LEFT JOIN trackingconsolidation tc ON tc.NorrarixID = v.norrarixid
  WHERE (v.JobType = 'CONSOLIDATION' OR n.ContainerStatus = 'CONSOLIDATION') AND v.TrackingStatus NOT IN ('Delivered', 'Billed', 'PAID')
  ORDER BY v.ETA, v.HouseBillOfLading;
END //
DELIMITER ;
