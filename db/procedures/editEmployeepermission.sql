DELIMITER $$
CREATE PROCEDURE editEmployeepermission(IN pemployeeLeaveid INT, IN pLeaveDate DATE, IN pNotes VARCHAR(1000), IN puserid INT, IN pemployeeid INT, IN pExcuseType VARCHAR(50))
BEGIN
  UPDATE employeeleaves SET LeaveDate = pLeaveDate, LeaveEnd = pLeaveDate, Notes = pNotes, userid = IFNULL(puserid, 0), employeeid = pemployeeid, ExcuseType = IFNULL(pExcuseType, '')
  WHERE LeaveID = pemployeeLeaveid AND Permission = 1;
END$$
DELIMITER ;
