DELIMITER $$
CREATE PROCEDURE UnAuthorizeEmployeeLeave(IN pLeaveID INT, IN pAuthorizedByID INT)
BEGIN
  UPDATE employeeleaves SET Status = 'APPROVED', AuthorizedByID = 0 WHERE LeaveID = pLeaveID AND Status = 'AUTHORIZED';
END$$
DELIMITER ;
