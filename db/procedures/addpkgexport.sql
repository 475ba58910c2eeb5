DELIMITER //
-- Takes the quantity out of the warehouse package for re-export: listed in pkgexports, off the package's quantity left.
CREATE PROCEDURE addpkgexport(IN ppackageid INT, IN pquantity INT, IN pdeclarationnumber VARCHAR(100), IN pdeclarationdate DATE, IN puserid INT, IN pdestination VARCHAR(150))
BEGIN
  INSERT INTO pkgexports (packageid, quantity, declarationnumber, declarationdate, destination, userid)
  VALUES (ppackageid, IFNULL(pquantity, 0), IFNULL(pdeclarationnumber, ''), pdeclarationdate, IFNULL(pdestination, ''), IFNULL(puserid, 0));
  UPDATE packages SET PkgQtyLeft = PkgQtyLeft - IFNULL(pquantity, 0) WHERE packageid = ppackageid;
END //
DELIMITER ;
