DELIMITER //
-- The house BLs past their ETA and not yet delivered, billed or cleared (Demurage Info), with the master's container
-- counts and free days, the dates demurrage was paid (shipping line, delivery, examination) and the date cleared.
CREATE PROCEDURE selectDemurrageShipment()
BEGIN
  SELECT v.*, m.ShippingLineId ShippinglineID, m.T20FT, m.F40FT, 0 CAR_LCL, m.FreeDays,
    IFNULL(r.DemurageDatePaid, '2001-01-01') DelDemurageDatePaid, IFNULL(x.ExamDemurrageDatePaid, '2001-01-01') ExamDemurrageDatePaid,
    IFNULL(sl.DemurrageDatePaid, '2001-01-01') DemurrageDatePaid, IFNULL(r.datedelivered, '2001-01-01') DateCleared
  FROM vwpackagemonitoring v INNER JOIN oceanmasters m ON m.oceanmasterid = v.OceanMasterId
    LEFT JOIN trackingrelease r ON r.norrarixid = v.norrarixid
    LEFT JOIN trackingrelexam x ON x.norrarixid = v.norrarixid
    LEFT JOIN trackingshippingline sl ON sl.norrarixid = v.norrarixid
  WHERE v.ETA < CURDATE() AND IFNULL(v.TrackingStatus, '') NOT IN ('Delivered', 'Billed', 'Cleared')
  ORDER BY v.ETA, v.HouseBillOfLading;
END //
DELIMITER ;
