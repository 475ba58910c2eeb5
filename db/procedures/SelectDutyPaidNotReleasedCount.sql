DELIMITER //
CREATE PROCEDURE SelectDutyPaidNotReleasedCount()
BEGIN
  -- House BLs whose duty was paid more than 2 days ago and that have no release yet.
  SELECT COUNT(*) BLs FROM trackingboe b LEFT JOIN trackingrelease r ON r.norrarixid = b.norrarixid
    WHERE b.datedutypaid IS NOT NULL AND b.datedutypaid < DATE_SUB(CURDATE(), INTERVAL 2 DAY) AND r.releasedate IS NULL;
END //
DELIMITER ;
