DELIMITER //
CREATE PROCEDURE selectdeclarationitems(IN ppackageid INT)
BEGIN
  SELECT DeclarationItemid, ReferenceNo, Quantity, NetWeight, GrossWeight, SuppUnit, IFNULL(DeclarationDate, DATE(stamp)) DeclarationDate, UserID, FOB, CPC,
    Declarationnumber, Freight, Insurance, CIF, VAT, PackageID, NHIL, ExchangeRate, Duty, MasterDocument
  FROM declarationitems WHERE PackageID = ppackageid ORDER BY MasterDocument DESC, DeclarationItemid;
END //
DELIMITER ;
