DELIMITER //
CREATE PROCEDURE selectPendingExportPermits()
BEGIN
  SELECT exportPermitID, permitNumber, PermitDate, ExportPermitStatus, NoOfContainers, contractNumber, DeclarationNo, permitDescription, CompanyCode
  FROM exportpermits WHERE ExportPermitStatus = 'PENDING' ORDER BY PermitDate;
END //
DELIMITER ;
