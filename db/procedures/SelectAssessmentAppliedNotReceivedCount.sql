DELIMITER //
CREATE PROCEDURE SelectAssessmentAppliedNotReceivedCount()
BEGIN
  -- House BLs whose assessment was applied more than 2 days ago and is still not received.
  SELECT COUNT(*) BLs FROM trackingboe
    WHERE BOEStatus = 'Assessment Applied' AND DateUpdated < DATE_SUB(CURDATE(), INTERVAL 2 DAY);
END //
DELIMITER ;
