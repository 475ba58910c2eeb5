DELIMITER //
CREATE PROCEDURE editemployeeleaveentitlement(IN pEmployeeLeaveEntitlementID INT, IN pEndDuration DECIMAL(6,2), IN pPositionClassificationID INT, IN pStartDuration DECIMAL(6,2), IN pNoOfDays INT, IN pLeaveType VARCHAR(50))
BEGIN
  UPDATE employeeleaveentitlement SET EndDuration = pEndDuration, PositionClassificationID = pPositionClassificationID,
    StartDuration = pStartDuration, NoOfDays = pNoOfDays, LeaveType = IFNULL(pLeaveType, '')
  WHERE EmployeeLeaveEntitlementID = pEmployeeLeaveEntitlementID;
END //
DELIMITER ;
