DELIMITER //
-- A house's permit changed (its status, date, number, remarks).
CREATE PROCEDURE editimportpermits(IN pNorrarixID INT, IN pPermitDate DATETIME, IN pPermitNumber VARCHAR(100), IN pPermitStatus VARCHAR(50), IN pUserID INT,
  IN pDateApplied DATETIME, IN pPermitDescription VARCHAR(500), IN pPermitID INT, IN pImportPermitID INT, IN pPermitRemarks VARCHAR(500))
BEGIN
  UPDATE importpermits SET NorrarixID = IF(pNorrarixID <> 0, pNorrarixID, NorrarixID), PermitID = IF(pPermitID <> 0, pPermitID, PermitID), DateApplied = pDateApplied,
    PermitDate = pPermitDate, permitNumber = IFNULL(pPermitNumber, ''), PermitStatus = IFNULL(pPermitStatus, ''), permitDescription = IFNULL(pPermitDescription, ''),
    PermitRemarks = IFNULL(pPermitRemarks, ''), UserID = pUserID
  WHERE ImportPermitID = pImportPermitID;
END //
DELIMITER ;
