DELIMITER //
CREATE PROCEDURE addemployeeleaveentitlement(IN pStartDuration DECIMAL(6,2), IN pEndDuration DECIMAL(6,2), IN pPositionClassificationID INT, IN pNoOfDays INT, IN pLeaveType VARCHAR(50))
BEGIN
  INSERT INTO employeeleaveentitlement (StartDuration, EndDuration, PositionClassificationID, NoOfDays, LeaveType)
  VALUES (pStartDuration, pEndDuration, pPositionClassificationID, pNoOfDays, IFNULL(pLeaveType, ''));
END //
DELIMITER ;
