DELIMITER $$
CREATE PROCEDURE editemployeeleave(IN pemployeeLeaveid INT, IN pLeaveDate DATE, IN pnoOfDays INT, IN pNotes VARCHAR(1000), IN puserid INT, IN pApprovedByID INT, IN pemployeeid INT, IN pExcuseType VARCHAR(50), IN pLeaveEnd DATE, IN pContactNumber VARCHAR(50), IN pResumeDate DATE, IN pRelieverId INT)
BEGIN
  UPDATE employeeleaves SET LeaveDate = pLeaveDate, NoOfDays = IFNULL(pnoOfDays, 0), Notes = pNotes, userid = IFNULL(puserid, 0), ApprovedByID = IFNULL(pApprovedByID, 0),
    employeeid = pemployeeid, ExcuseType = IFNULL(pExcuseType, ''), LeaveEnd = pLeaveEnd, ContactNumber = IFNULL(pContactNumber, ''), ResumeDate = pResumeDate, RelieverID = IFNULL(pRelieverId, 0)
  WHERE LeaveID = pemployeeLeaveid;
END$$
DELIMITER ;
