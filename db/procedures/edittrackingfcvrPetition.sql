DELIMITER //
CREATE PROCEDURE edittrackingfcvrPetition(IN pitemid INT, IN pfcvrnumber VARCHAR(100), IN pdateissued DATETIME, IN pdatereceived DATETIME, IN pCCVRRemarks VARCHAR(255), IN pCustomOfficer VARCHAR(150),
  IN pCCVRStatus VARCHAR(50), IN pPetitioned TINYINT(1), IN pPetitionNumber VARCHAR(100), IN pDatePetitioned DATETIME, IN pDatePetitionResolved DATETIME, IN pDateUpdated DATETIME, IN pUserID INT)
BEGIN
  UPDATE trackingfcvr SET fcvrnumber = IFNULL(pfcvrnumber, ''), dateissued = IF(pdateissued > '2001-01-01', pdateissued, NULL),
    datereceived = IF(pdatereceived > '2001-01-01', pdatereceived, NULL), CCVRRemarks = IFNULL(pCCVRRemarks, ''), CustomOfficer = IFNULL(pCustomOfficer, ''),
    CCVRStatus = IFNULL(pCCVRStatus, ''), Petitioned = IFNULL(pPetitioned, 0), PetitionNumber = IFNULL(pPetitionNumber, ''),
    DatePetitioned = IF(IFNULL(pPetitioned, 0) = 1, pDatePetitioned, NULL), DatePetitionResolved = IF(pDatePetitionResolved > '2001-01-01', pDatePetitionResolved, NULL),
    DateUpdated = IFNULL(pDateUpdated, NOW()), UserID = pUserID
  WHERE norrarixid = pitemid;
END //
DELIMITER ;
