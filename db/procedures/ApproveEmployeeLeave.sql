DELIMITER $$
CREATE PROCEDURE ApproveEmployeeLeave(IN pLeaveID INT, IN pApprovedByID INT)
BEGIN
  UPDATE employeeleaves SET Status = 'APPROVED', ApprovedByID = IFNULL(pApprovedByID, 0) WHERE LeaveID = pLeaveID;
END$$
DELIMITER ;
