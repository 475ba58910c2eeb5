DELIMITER //
CREATE PROCEDURE SelectBLsNoDutyAdvice()
BEGIN
  -- Import house BLs with no duty advice 3 days after the ETA.
  SELECT COUNT(*) BLs FROM norrarix n INNER JOIN oceanmasters m ON m.oceanmasterid = n.oceanmasterid
    LEFT JOIN trackingboe b ON b.norrarixid = n.norrarixid
    WHERE m.Direction = 'Import' AND m.ETA < DATE_SUB(CURDATE(), INTERVAL 3 DAY) AND b.DutyAdviceDate IS NULL;
END //
DELIMITER ;
