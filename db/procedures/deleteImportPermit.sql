DELIMITER //
-- Removes one permit applied for on a house (Track Port Activities, MDA page, Delete).
CREATE PROCEDURE deleteImportPermit(IN pImportPermitID INT)
BEGIN
  DELETE FROM importpermits WHERE ImportPermitID = pImportPermitID;
END //
DELIMITER ;
