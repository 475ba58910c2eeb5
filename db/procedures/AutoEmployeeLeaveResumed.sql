DELIMITER $$
CREATE PROCEDURE AutoEmployeeLeaveResumed()
BEGIN
  UPDATE employeeleaves SET Status = 'LEAVE TAKEN' WHERE Status = 'AUTHORIZED' AND LeaveDate <= CURDATE();
  UPDATE employeeleaves SET Status = 'RESUMED', DateResumed = IFNULL(ResumeDate, CURDATE()) WHERE Status = 'LEAVE TAKEN' AND IFNULL(ResumeDate, LeaveEnd + INTERVAL 1 DAY) <= CURDATE();
END$$
DELIMITER ;
