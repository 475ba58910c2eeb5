DELIMITER //
CREATE PROCEDURE edittrackingNewBLsReceived(IN pDateReceived DATETIME, IN pDateFinalDocumentsReceived DATETIME, IN pNorrarixid INT, IN puserID INT,
  IN pBLStatus VARCHAR(100), IN pBLRemarks VARCHAR(255), IN pDateBLSentForIDF DATETIME)
BEGIN
  -- A new house BL's documents as the port tracking screen's New BLs page records them: one record a house, written
  -- the first time and updated after.
  INSERT INTO trackingnewblsreceived (Norrarixid, DateReceived, DateFinalDocumentsReceived, DateBLSentForIDF, BLStatus, BLRemarks, userid, DateUpdated)
  VALUES (pNorrarixid, DATE(pDateReceived), DATE(pDateFinalDocumentsReceived), DATE(pDateBLSentForIDF), IFNULL(pBLStatus, ''), IFNULL(pBLRemarks, ''), IFNULL(puserID, 0), NOW())
  ON DUPLICATE KEY UPDATE DateReceived = VALUES(DateReceived), DateFinalDocumentsReceived = VALUES(DateFinalDocumentsReceived),
    DateBLSentForIDF = VALUES(DateBLSentForIDF), BLStatus = VALUES(BLStatus), BLRemarks = VALUES(BLRemarks), userid = VALUES(userid), DateUpdated = NOW();
END //
DELIMITER ;
