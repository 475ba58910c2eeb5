DELIMITER //
-- Export Permit: a permit deleted; the yard containers it held are free for another permit.
CREATE PROCEDURE deleteExportPermit(IN pexportPermitID INT)
BEGIN
  UPDATE yardcontainers SET ExportPermitID = 0 WHERE ExportPermitID = pexportPermitID;
  DELETE FROM exportpermits WHERE exportPermitID = pexportPermitID;
END //
DELIMITER ;
