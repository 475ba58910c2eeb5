DELIMITER //
CREATE PROCEDURE selecttrackingfcvr(IN pitemid INT)
BEGIN
  SELECT norrarixid norrarixID, fcvrnumber, IFNULL(dateissued, '2001-01-01') dateissued, IFNULL(datereceived, '2001-01-01') datereceived, CCVRRemarks, CustomOfficer, CCVRStatus,
    Petitioned, PetitionEvidence, IFNULL(DatePetitioned, '2001-01-01') DatePetitioned, IFNULL(DatePetitionResolved, '2001-01-01') DatePetitionResolved, taskid,
    IFNULL(DateUpdated, CCVRStamp) CCVRStamp, PetitionNumber
  FROM trackingfcvr WHERE norrarixid = pitemid;
END //
DELIMITER ;
