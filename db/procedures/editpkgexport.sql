DELIMITER //
-- Changes a re-export; the package's quantity left moves by the change in quantity.
CREATE PROCEDURE editpkgexport(IN pexportid INT, IN ppackageid INT, IN pquantity INT, IN pdeclarationnumber VARCHAR(100), IN pdeclarationdate DATE, IN puserid INT, IN pdestination VARCHAR(150))
BEGIN
  UPDATE packages p JOIN pkgexports x ON x.packageid = p.packageid SET p.PkgQtyLeft = p.PkgQtyLeft + x.quantity WHERE x.exportid = pexportid;
  UPDATE pkgexports SET packageid = IF(IFNULL(ppackageid, 0) = 0, packageid, ppackageid), quantity = IFNULL(pquantity, 0), declarationnumber = IFNULL(pdeclarationnumber, ''),
    declarationdate = IFNULL(pdeclarationdate, declarationdate), destination = IFNULL(pdestination, ''), userid = IFNULL(puserid, userid)
  WHERE exportid = pexportid;
  UPDATE packages p JOIN pkgexports x ON x.packageid = p.packageid SET p.PkgQtyLeft = p.PkgQtyLeft - x.quantity WHERE x.exportid = pexportid;
END //
DELIMITER ;
