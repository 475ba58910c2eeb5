DELIMITER //
CREATE PROCEDURE addsoftwareversion(IN pSteveDore VARCHAR(255), IN pHr VARCHAR(255), IN pPayroll VARCHAR(255), IN pStore VARCHAR(255),
  IN pConsolidation VARCHAR(255), IN pExport VARCHAR(255), IN pDocManagement VARCHAR(255), IN pTransport VARCHAR(255))
BEGIN
  DELETE FROM softwareversion;
  INSERT INTO softwareversion (SteveDore, Hr, Payroll, Store, Consolidation, Export, DocManagement, Transport)
  VALUES (pSteveDore, pHr, pPayroll, pStore, pConsolidation, pExport, pDocManagement, pTransport);
END //
DELIMITER ;
