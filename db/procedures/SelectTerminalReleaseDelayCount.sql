DELIMITER //
CREATE PROCEDURE SelectTerminalReleaseDelayCount()
BEGIN
  -- House BLs released at the terminal more than 2 days ago and still not delivered.
  SELECT COUNT(*) BLs FROM trackingrelease
    WHERE releasedate IS NOT NULL AND releasedate < DATE_SUB(CURDATE(), INTERVAL 2 DAY) AND delivered = 0;
END //
DELIMITER ;
