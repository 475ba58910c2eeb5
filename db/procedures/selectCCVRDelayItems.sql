DELIMITER //
CREATE PROCEDURE selectCCVRDelayItems()
BEGIN
  -- With each house's reason for delay and its latest word (Clearing Delays' CCVR list).
  SELECT v.*, n.DelayReason, n.DelayReasonUpdate FROM vwpackagemonitoring v JOIN norrarix n ON n.norrarixid = v.norrarixid
  WHERE v.TrackingStatus = 'CCVR' AND v.ETA < CURDATE()
  ORDER BY v.ETA, v.HouseBillOfLading;
END //
DELIMITER ;
