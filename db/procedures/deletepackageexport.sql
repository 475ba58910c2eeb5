DELIMITER //
-- Removes a re-export and the drivers assigned to it; its quantity goes back to the package's quantity left.
CREATE PROCEDURE deletepackageexport(IN pexportid INT)
BEGIN
  UPDATE packages p JOIN pkgexports x ON x.packageid = p.packageid SET p.PkgQtyLeft = p.PkgQtyLeft + x.quantity WHERE x.exportid = pexportid;
  DELETE FROM wh_pkgexportdrivers WHERE exportid = pexportid;
  DELETE FROM pkgexports WHERE exportid = pexportid;
END //
DELIMITER ;
