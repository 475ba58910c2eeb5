DELIMITER //
CREATE PROCEDURE addtrackingboe(IN pitemid INT, IN pbillofentrynumber VARCHAR(100), IN pdateendorsed DATETIME, IN pdatedutypaid DATETIME, IN pDuty DECIMAL(16,2), IN pDutyCurrency VARCHAR(20),
  IN pBOERemarks VARCHAR(500), IN pUnifiedManifest TINYINT(1), IN pDutyPaid TINYINT(1), IN pDutyAdviceDate DATETIME, IN pBOEStatus VARCHAR(50), IN pDateUpdated DATETIME, IN pUserID INT)
BEGIN
  -- A duty-paid date on or before 01-01-2001 (the screens' "not paid" marker) is stored as none.
  INSERT INTO trackingboe (norrarixid, billofentrynumber, dateendorsed, datedutypaid, DutyAmount, DutyCurrency, BOERemarks, UnifiedManifest, DutyPaid, DutyAdviceDate, BOEStatus, DateUpdated, UserID)
  VALUES (pitemid, IFNULL(pbillofentrynumber, ''), pdateendorsed, IF(pdatedutypaid > '2001-01-01', pdatedutypaid, NULL), IFNULL(pDuty, 0), IFNULL(pDutyCurrency, ''),
    IFNULL(pBOERemarks, ''), IFNULL(pUnifiedManifest, 0), IFNULL(pDutyPaid, 0), pDutyAdviceDate, IFNULL(pBOEStatus, ''), IFNULL(pDateUpdated, NOW()), pUserID);
  INSERT INTO norrarixtracking (norrarixid, eventname, eventstatus, details, userid)
  VALUES (pitemid, 'BOE', IF(IFNULL(pDutyPaid, 0) = 1, 'DUTY PAID', IFNULL(pBOEStatus, '')), IFNULL(pBOERemarks, ''), pUserID);
END //
DELIMITER ;
