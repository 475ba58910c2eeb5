DELIMITER //
-- A permit applied for on a house (Shipping Activities, MDAs docs / permits).
CREATE PROCEDURE addimportpermits(IN pNorrarixID INT, IN pPermitDate DATETIME, IN pPermitNumber VARCHAR(100), IN pPermitStatus VARCHAR(50), IN pUserID INT,
  IN pDateApplied DATETIME, IN pPermitRemarks VARCHAR(500), IN pPermitDescription VARCHAR(500), IN pPermitID INT)
BEGIN
  INSERT INTO importpermits (NorrarixID, PermitID, DateApplied, PermitDate, permitNumber, PermitStatus, permitDescription, PermitRemarks, UserID)
  VALUES (pNorrarixID, pPermitID, pDateApplied, pPermitDate, IFNULL(pPermitNumber, ''), IFNULL(pPermitStatus, ''), IFNULL(pPermitDescription, ''), IFNULL(pPermitRemarks, ''), pUserID);
END //
DELIMITER ;
