DELIMITER //
-- A package's discharge on a port call (the port call screen's Update Discharge), one row a package a call; a new
-- row takes what the package declared (its weight in tonnes, entered in kg, and its number of packages), so the
-- differences (declared less discharged) are those of the package.
CREATE PROCEDURE editPortCallDischarge(IN ppackageid INT, IN pPortcall INT, IN pDateDischarged DATETIME, IN pTonnageDischarged DECIMAL(14,3), IN pQuantityDischarged INT, IN pShortages INT, IN puserid INT)
BEGIN
  INSERT INTO portcallpackages (PortCallID, packageid, TonnageDeclared, QuantityDeclared, DateDischarged, TonnageDischarged, QuantityDischarged, Shortages, userid)
  SELECT pPortcall, ppackageid, p.packageweight / 1000, p.NoOfPkgs, pDateDischarged, pTonnageDischarged, pQuantityDischarged, pShortages, puserid
  FROM packages p WHERE p.packageid = ppackageid
  ON DUPLICATE KEY UPDATE DateDischarged = pDateDischarged, TonnageDischarged = pTonnageDischarged,
    QuantityDischarged = pQuantityDischarged, Shortages = pShortages, userid = puserid;
  UPDATE portcallpackages SET TonnageDifference = TonnageDeclared - TonnageDischarged,
    QuantityDifference = QuantityDeclared - QuantityDischarged
  WHERE PortCallID = pPortcall AND packageid = ppackageid;
END //
DELIMITER ;
