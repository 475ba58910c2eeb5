DELIMITER //
-- Records a package leaving the warehouse, lowers the quantity left, and returns the new row.
CREATE PROCEDURE addoutgoingpackage(IN pCargoReleaseNo VARCHAR(50), IN pPackageID INT, IN pOutgoingQty INT, IN pAuthorizedByID INT, IN pUserID INT, IN pComments VARCHAR(500))
BEGIN
  INSERT INTO outgoingpackages (CargoReleaseNo, PackageID, OutgoingQty, AuthorizedByID, UserID, Comments)
  VALUES (UPPER(pCargoReleaseNo), pPackageID, pOutgoingQty, pAuthorizedByID, pUserID, IFNULL(pComments, ''));
  UPDATE packages SET PkgQtyLeft = GREATEST(PkgQtyLeft - pOutgoingQty, 0) WHERE packageid = pPackageID;
  SELECT outgoingpackageID, CargoReleaseNo FROM outgoingpackages WHERE outgoingpackageID = LAST_INSERT_ID();
END //
DELIMITER ;
