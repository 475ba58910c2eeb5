DELIMITER $$
CREATE PROCEDURE editLeaveDaysCarriedForward(IN pCarriedForwardid INT, IN pEmployeeId INT, IN pEndDate DATE, IN pDays DECIMAL(8,2))
BEGIN
  UPDATE leavedayscarriedforwards SET employeeId = pEmployeeId, EndDate = pEndDate, Days = IFNULL(pDays, 0) WHERE CarryForwardid = pCarriedForwardid;
END$$
DELIMITER ;
