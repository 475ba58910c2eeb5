DELIMITER $$
CREATE PROCEDURE AuthorizeEmployeeLeave(IN pLeaveID INT, IN pAuthorizedByID INT)
BEGIN
  UPDATE employeeleaves SET Status = 'AUTHORIZED', AuthorizedByID = IFNULL(pAuthorizedByID, 0) WHERE LeaveID = pLeaveID;
END$$
DELIMITER ;
