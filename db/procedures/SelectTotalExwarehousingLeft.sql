DELIMITER //
-- What is left in the warehouse of the package's master document after its removals (each figure: master less removals).
CREATE PROCEDURE SelectTotalExwarehousingLeft(IN ppackageid INT)
BEGIN
  SELECT SUM(IF(MasterDocument, 1, -1) * Quantity) Quantity, SUM(IF(MasterDocument, 1, -1) * NetWeight) NetWeight, SUM(IF(MasterDocument, 1, -1) * GrossWeight) GrossWeight,
    SUM(IF(MasterDocument, 1, -1) * SuppUnit) SuppUnit, SUM(IF(MasterDocument, 1, -1) * FOB) FOB, SUM(IF(MasterDocument, 1, -1) * Freight) Freight,
    SUM(IF(MasterDocument, 1, -1) * Insurance) Insurance, SUM(IF(MasterDocument, 1, -1) * CIF) CIF, SUM(IF(MasterDocument, 1, -1) * VAT) VAT,
    SUM(IF(MasterDocument, 1, -1) * Duty) Duty
  FROM declarationitems WHERE PackageID = ppackageid HAVING COUNT(*) > 0;
END //
DELIMITER ;
