DELIMITER //
-- Export Permit: the permits whose number holds the text searched.
CREATE PROCEDURE SelectExportPermitByPermitNumber(IN pPermitNumber VARCHAR(100))
BEGIN
  SELECT exportPermitID, permitNumber, PermitDate, ExportPermitStatus, NoOfContainers, contractNumber, DeclarationNo, permitDescription, CompanyCode, TotalQty FROM exportpermits
  WHERE permitNumber LIKE CONCAT('%', IFNULL(pPermitNumber, ''), '%')
  ORDER BY PermitDate, exportPermitID;
END //
DELIMITER ;
