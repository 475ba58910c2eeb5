DELIMITER $$
CREATE PROCEDURE DeleteEmployeePositionTracking(IN pPositionTrackId INT)
BEGIN
  DELETE FROM employeepositiontracking WHERE PositionTrackId = pPositionTrackId;
END$$
DELIMITER ;
