DELIMITER $$
CREATE PROCEDURE addemployeePermission(IN pLeaveDate DATE, IN pNotes VARCHAR(1000), IN puserid INT, IN pemployeeid INT, IN pExcuseType VARCHAR(50))
BEGIN
  INSERT INTO employeeleaves (LeaveDate, LeaveEnd, Notes, NoOfDays, userid, employeeid, ExcuseType, Status, Permission)
  VALUES (pLeaveDate, pLeaveDate, pNotes, 0, IFNULL(puserid, 0), pemployeeid, IFNULL(pExcuseType, ''), 'PENDING', 1);
END$$
DELIMITER ;
