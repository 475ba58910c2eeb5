DELIMITER //
CREATE PROCEDURE addpostentry(IN pPostEntryid INT, IN ppostentryDate DATETIME, IN pEntryNumber VARCHAR(100), IN pReasonCode VARCHAR(100), IN puserid INT, IN pRemarks VARCHAR(255),
  IN pNorraRixid INT, IN pEmployeeId INT)
BEGIN
  INSERT INTO postentries (norrarixid, EntryNumber, postentryDate, ReasonCode, Remarks, EmployeeId, userid)
  VALUES (pNorraRixid, IFNULL(pEntryNumber, ''), ppostentryDate, IFNULL(pReasonCode, ''), IFNULL(pRemarks, ''), IFNULL(pEmployeeId, 0), puserid);
END //
DELIMITER ;
