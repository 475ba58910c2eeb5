DELIMITER $$
CREATE PROCEDURE SelectEmployeeAccruedLeave(IN pExcuseType VARCHAR(50), IN pEmployeeID INT, IN pEndDate DATE)
BEGIN
  SELECT IFNULL(SUM(NoOfDays), 0) Accrued FROM employeeleaves
  WHERE employeeid = pEmployeeID AND ExcuseType = pExcuseType AND Permission = 0 AND YEAR(LeaveDate) = YEAR(pEndDate) AND LeaveDate <= pEndDate;
END$$
DELIMITER ;
