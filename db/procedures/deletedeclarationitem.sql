DELIMITER //
-- Removes a declaration row; a removal's quantity goes back to the package's quantity left.
CREATE PROCEDURE deletedeclarationitem(IN pDeclarationItemid INT)
BEGIN
  UPDATE packages p JOIN declarationitems d ON d.PackageID = p.packageid SET p.PkgQtyLeft = p.PkgQtyLeft + d.Quantity
  WHERE d.DeclarationItemid = pDeclarationItemid AND d.MasterDocument = 0;
  DELETE FROM declarationitems WHERE DeclarationItemid = pDeclarationItemid;
END //
DELIMITER ;
