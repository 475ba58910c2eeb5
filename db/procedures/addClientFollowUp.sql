DELIMITER //
CREATE PROCEDURE addClientFollowUp(IN pContactDate DATE, IN pcontactpersonid INT, IN pClientId INT, IN pNextContactDate DATE, IN pEmployeeid INT,
  IN pResponse TEXT, IN pPurpose VARCHAR(500), IN pAppointTime VARCHAR(50))
BEGIN
  INSERT INTO clientfollowups (contactDate, contactpersonid, clientid, NextContactDate, employeeid, Response, Purpose, AppointmentTime)
  VALUES (pContactDate, pcontactpersonid, pClientId, pNextContactDate, pEmployeeid, pResponse, pPurpose, pAppointTime);
END //
DELIMITER ;
