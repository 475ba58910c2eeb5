DELIMITER //
CREATE PROCEDURE SelectHousePostEntries(IN pNorraRixid INT)
BEGIN
  SELECT PostEntryID, EntryNumber, IFNULL(postentryDate, stamp) postentryDate, ReasonCode, Remarks, EmployeeId
  FROM postentries WHERE norrarixid = pNorraRixid ORDER BY PostEntryID;
END //
DELIMITER ;
