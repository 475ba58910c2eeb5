DELIMITER //
-- Export Permit: a permit entered (number, date, status, declaration, contract, containers it covers); the saved permit is
-- returned for the screen to show.
CREATE PROCEDURE addexportpermits(IN pNoOfContainers INT, IN pPermitDate DATETIME, IN pPermitNumber VARCHAR(100), IN pPermitStatus VARCHAR(50), IN pUserID INT,
  IN pcontractNumber VARCHAR(100), IN pTotalQty INT, IN pDeclarationNo VARCHAR(100), IN pPermitDescription VARCHAR(255))
BEGIN
  INSERT INTO exportpermits (NoOfContainers, PermitDate, permitNumber, ExportPermitStatus, UserID, contractNumber, TotalQty, DeclarationNo, permitDescription)
  VALUES (IFNULL(pNoOfContainers, 0), pPermitDate, IFNULL(pPermitNumber, ''), IFNULL(NULLIF(pPermitStatus, ''), 'PENDING'), IFNULL(pUserID, 0),
    IFNULL(pcontractNumber, ''), IFNULL(pTotalQty, 0), IFNULL(pDeclarationNo, ''), IFNULL(pPermitDescription, ''));
  SELECT exportPermitID, permitNumber, PermitDate, ExportPermitStatus, NoOfContainers, contractNumber, DeclarationNo, permitDescription, CompanyCode, TotalQty FROM exportpermits WHERE exportPermitID = LAST_INSERT_ID();
END //
DELIMITER ;
