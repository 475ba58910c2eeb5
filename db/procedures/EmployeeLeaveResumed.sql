DELIMITER $$
CREATE PROCEDURE EmployeeLeaveResumed(IN pLeaveID INT, IN pNoOfDays INT, IN pEndDate DATE)
BEGIN
  UPDATE employeeleaves SET Status = 'RESUMED', NoOfDays = IFNULL(pNoOfDays, NoOfDays), LeaveEnd = IFNULL(pEndDate, LeaveEnd), DateResumed = CURDATE() WHERE LeaveID = pLeaveID;
END$$
DELIMITER ;
