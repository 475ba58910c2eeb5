DELIMITER $$
CREATE PROCEDURE addOrUpdatePositionTracking(IN pPositionTrackId INT, IN pEmployeeId INT, IN pStaffTypeId INT, IN pPosition VARCHAR(150), IN pPositionStartDate DATE, IN pPositionEndDate DATE, IN pClassificationId INT, IN pStaffId VARCHAR(50))
BEGIN
  IF IFNULL(pPositionTrackId, 0) > 0 AND EXISTS (SELECT 1 FROM employeepositiontracking WHERE PositionTrackId = pPositionTrackId) THEN
    UPDATE employeepositiontracking SET EmployeeId = pEmployeeId, StaffTypeId = IFNULL(pStaffTypeId, 0), EmployeePosition = IFNULL(pPosition, ''), PositionStartDate = pPositionStartDate,
      PositionEndDate = pPositionEndDate, ClassificationId = IFNULL(pClassificationId, 0), StaffId = IFNULL(pStaffId, '')
    WHERE PositionTrackId = pPositionTrackId;
  ELSE
    INSERT INTO employeepositiontracking (EmployeeId, StaffTypeId, EmployeePosition, PositionStartDate, PositionEndDate, ClassificationId, StaffId)
    VALUES (pEmployeeId, IFNULL(pStaffTypeId, 0), IFNULL(pPosition, ''), pPositionStartDate, pPositionEndDate, IFNULL(pClassificationId, 0), IFNULL(pStaffId, ''));
  END IF;
END$$
DELIMITER ;
