DELIMITER $$
CREATE PROCEDURE addLeaveDaysCarriedForward(IN pEmployeeId INT, IN pEndDate DATE, IN pDays DECIMAL(8,2))
BEGIN
  INSERT INTO leavedayscarriedforwards (employeeId, EndDate, Days) VALUES (pEmployeeId, pEndDate, IFNULL(pDays, 0));
END$$
DELIMITER ;
