DELIMITER //
CREATE PROCEDURE SelectManifestMatchedNotReleasedCount()
BEGIN
  -- House BLs whose entry was manifest matched more than 2 days ago and that have no release yet.
  SELECT COUNT(*) BLs FROM trackingboe b LEFT JOIN trackingrelease r ON r.norrarixid = b.norrarixid
    WHERE b.BOEStatus = 'Manifest Matched' AND b.DateUpdated < DATE_SUB(CURDATE(), INTERVAL 2 DAY) AND r.releasedate IS NULL;
END //
DELIMITER ;
