DELIMITER //
CREATE PROCEDURE editpostentry(IN ppostentryid INT, IN pRemarks VARCHAR(255), IN pReasonCode VARCHAR(100), IN puserid INT, IN pEntryNumber VARCHAR(100), IN pNorraRixid INT)
BEGIN
  UPDATE postentries SET Remarks = IFNULL(pRemarks, ''), ReasonCode = IFNULL(pReasonCode, ''), userid = puserid, EntryNumber = IFNULL(pEntryNumber, ''), norrarixid = pNorraRixid
  WHERE PostEntryID = ppostentryid;
END //
DELIMITER ;
