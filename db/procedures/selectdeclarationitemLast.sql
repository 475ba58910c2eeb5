DELIMITER //
-- The package's declaration that new rows are prorated from (by quantity): its master document, else its latest row.
CREATE PROCEDURE selectdeclarationitemLast(IN ppackageid INT)
BEGIN
  SELECT Quantity, NetWeight, GrossWeight, SuppUnit, FOB, CPC, Freight, Insurance, CIF FROM declarationitems
  WHERE PackageID = ppackageid ORDER BY MasterDocument DESC, DeclarationItemid DESC LIMIT 1;
END //
DELIMITER ;
