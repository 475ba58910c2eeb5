DELIMITER $$
CREATE PROCEDURE UnApproveEmployeeLeave(IN pLeaveID INT, IN pApprovedByID INT)
BEGIN
  UPDATE employeeleaves SET Status = 'PENDING' WHERE LeaveID = pLeaveID AND Status = 'APPROVED';
END$$
DELIMITER ;
