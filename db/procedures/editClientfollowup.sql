DELIMITER //
CREATE PROCEDURE editClientfollowup(IN pContactDate DATE, IN pcontactpersonid INT, IN pClientId INT, IN pNextContactDate DATE, IN pEmployeeid INT,
  IN pResponse TEXT, IN pFollowupID INT, IN pDone TINYINT, IN pPurpose VARCHAR(500), IN pAppointTime VARCHAR(50))
BEGIN
  UPDATE clientfollowups SET contactDate = pContactDate, contactpersonid = pcontactpersonid, clientid = pClientId, NextContactDate = pNextContactDate,
    employeeid = pEmployeeid, Response = pResponse, Done = pDone, Purpose = pPurpose, AppointmentTime = pAppointTime
  WHERE followupid = pFollowupID;
END //
DELIMITER ;
