DELIMITER //
CREATE PROCEDURE editPortCallDischarge(IN ppackageid INT, IN pPortcall INT, IN pDateDischarged DATETIME, IN pTonnageDischarged DECIMAL(14,3), IN pQuantityDischarged INT, IN pShortages INT, IN puserid INT)
BEGIN
  INSERT INTO portcallpackages (PortCallID, packageid, DateDischarged, TonnageDischarged, QuantityDischarged, Shortages, userid)
  VALUES (pPortcall, ppackageid, pDateDischarged, pTonnageDischarged, pQuantityDischarged, pShortages, puserid)
  ON DUPLICATE KEY UPDATE DateDischarged = pDateDischarged, TonnageDischarged = pTonnageDischarged,
    QuantityDischarged = pQuantityDischarged, Shortages = pShortages, userid = puserid;
  UPDATE portcallpackages SET TonnageDifference = TonnageDeclared - TonnageDischarged,
    QuantityDifference = QuantityDeclared - QuantityDischarged
  WHERE PortCallID = pPortcall AND packageid = ppackageid;
END //
DELIMITER ;
