DELIMITER //
CREATE PROCEDURE editShortage(IN ppackageid INT, IN pShortages INT, IN pnorrarixid INT, IN pPackageRemarks VARCHAR(255), IN puserid INT)
BEGIN
  UPDATE packages SET Shortages = pShortages, PackageRemarks = pPackageRemarks, UserID = puserid
  WHERE packageid = ppackageid AND norrarixid = pnorrarixid;
END //
DELIMITER ;
