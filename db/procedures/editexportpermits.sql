DELIMITER //
-- Export Permit: a permit's details changed; the permit is returned for the screen to show.
CREATE PROCEDURE editexportpermits(IN pexportPermitID INT, IN pNoOfContainers INT, IN pPermitDate DATETIME, IN pUserID INT, IN pPermitNumber VARCHAR(100),
  IN pDeclarationNo VARCHAR(100), IN pcontractNumber VARCHAR(100), IN pPermitStatus VARCHAR(50), IN pPermitDescription VARCHAR(255))
BEGIN
  UPDATE exportpermits SET NoOfContainers = IFNULL(pNoOfContainers, 0), PermitDate = pPermitDate, UserID = IFNULL(pUserID, UserID), permitNumber = IFNULL(pPermitNumber, ''),
    DeclarationNo = IFNULL(pDeclarationNo, ''), contractNumber = IFNULL(pcontractNumber, ''), ExportPermitStatus = IFNULL(NULLIF(pPermitStatus, ''), ExportPermitStatus),
    permitDescription = IFNULL(pPermitDescription, '')
  WHERE exportPermitID = pexportPermitID;
  SELECT exportPermitID, permitNumber, PermitDate, ExportPermitStatus, NoOfContainers, contractNumber, DeclarationNo, permitDescription, CompanyCode, TotalQty FROM exportpermits WHERE exportPermitID = pexportPermitID;
END //
DELIMITER ;
