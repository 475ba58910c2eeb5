DELIMITER $$
CREATE PROCEDURE addemployeeLeave(IN pLeaveDate DATE, IN pLeaveEnd DATE, IN pNotes VARCHAR(1000), IN pnoOfDays INT, IN puserid INT, IN pemployeeid INT, IN pExcuseType VARCHAR(50), IN papprovedByID INT, IN pContactNumber VARCHAR(50), IN pResumeDate DATE, IN pRelieverId INT)
BEGIN
  INSERT INTO employeeleaves (LeaveDate, LeaveEnd, Notes, NoOfDays, userid, employeeid, ExcuseType, ApprovedByID, ContactNumber, ResumeDate, RelieverID, Status, Permission)
  VALUES (pLeaveDate, pLeaveEnd, pNotes, IFNULL(pnoOfDays, 0), IFNULL(puserid, 0), pemployeeid, IFNULL(pExcuseType, ''), IFNULL(papprovedByID, 0), IFNULL(pContactNumber, ''), pResumeDate, IFNULL(pRelieverId, 0), 'PENDING', 0);
END$$
DELIMITER ;
