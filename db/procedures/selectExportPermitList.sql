DELIMITER //
-- Export Permit: the permits dated within the range given.
CREATE PROCEDURE selectExportPermitList(IN pdatefrom DATETIME, IN pdateto DATETIME)
BEGIN
  SELECT exportPermitID, permitNumber, PermitDate, ExportPermitStatus, NoOfContainers, contractNumber, DeclarationNo, permitDescription, CompanyCode, TotalQty FROM exportpermits
  WHERE DATE(PermitDate) BETWEEN DATE(pdatefrom) AND DATE(pdateto)
  ORDER BY PermitDate, exportPermitID;
END //
DELIMITER ;
