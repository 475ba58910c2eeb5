DELIMITER //
CREATE PROCEDURE addtrackingfcvr(IN pitemid INT, IN pfcvrnumber VARCHAR(100), IN pdateissued DATETIME, IN pdatereceived DATETIME, IN pCCVRRemarks VARCHAR(255), IN pCustomOfficer VARCHAR(150),
  IN pCCVRStatus VARCHAR(50), IN pPetitioned TINYINT(1), IN pPetitionEvidence VARCHAR(255), IN pDatePetitioned DATETIME, IN pDatePetitionResolved DATETIME, IN pDateUpdated DATETIME, IN pUserID INT)
BEGIN
  -- Dates on or before 01-01-2001 (the screens' "not set" marker) are stored as none.
  INSERT INTO trackingfcvr (norrarixid, fcvrnumber, dateissued, datereceived, CCVRRemarks, CustomOfficer, CCVRStatus, Petitioned, PetitionEvidence, DatePetitioned, DatePetitionResolved, DateUpdated, UserID)
  VALUES (pitemid, IFNULL(pfcvrnumber, ''), IF(pdateissued > '2001-01-01', pdateissued, NULL), IF(pdatereceived > '2001-01-01', pdatereceived, NULL), IFNULL(pCCVRRemarks, ''),
    IFNULL(pCustomOfficer, ''), IFNULL(pCCVRStatus, ''), IFNULL(pPetitioned, 0), IFNULL(pPetitionEvidence, ''), IF(IFNULL(pPetitioned, 0) = 1, pDatePetitioned, NULL),
    IF(pDatePetitionResolved > '2001-01-01', pDatePetitionResolved, NULL), IFNULL(pDateUpdated, NOW()), pUserID);
  INSERT INTO norrarixtracking (norrarixid, eventname, eventstatus, details, userid)
  VALUES (pitemid, 'CCVR', IFNULL(pCCVRStatus, ''), IFNULL(pCCVRRemarks, ''), pUserID);
END //
DELIMITER ;
