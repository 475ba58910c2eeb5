DELIMITER //
CREATE PROCEDURE edittrackingboe1(IN pitemid INT, IN pbillofentrynumber VARCHAR(100), IN pdateendorsed DATETIME, IN pdatedutypaid DATETIME, IN pDuty DECIMAL(16,2), IN pBOERemarks VARCHAR(500),
  IN pUnifiedManifest TINYINT(1), IN pOfficeTrackingNo VARCHAR(100), IN pDutyCurrency VARCHAR(20), IN pDutyAdviceDate DATETIME, IN pBOEStatus VARCHAR(50), IN pDateUpdated DATETIME, IN pUserID INT,
  IN pDutyPaid TINYINT(1), IN pEmployeeID INT, IN pOffenceReason VARCHAR(255), IN pPenaltyRaised DECIMAL(16,2), IN pDutyDifference DECIMAL(16,2), IN pOffenseDate DATETIME,
  IN pFOB DECIMAL(16,2), IN pFOBCurrency VARCHAR(20), IN pCurrencyRate DECIMAL(16,4), IN pDutyPaidByEntity VARCHAR(100))
BEGIN
  UPDATE trackingboe SET billofentrynumber = IFNULL(pbillofentrynumber, ''), dateendorsed = pdateendorsed, datedutypaid = IF(pdatedutypaid > '2001-01-01', pdatedutypaid, NULL),
    DutyAmount = IFNULL(pDuty, 0), BOERemarks = IFNULL(pBOERemarks, ''), UnifiedManifest = IFNULL(pUnifiedManifest, 0), OfficeTrackingNo = IFNULL(pOfficeTrackingNo, ''),
    DutyCurrency = IFNULL(pDutyCurrency, ''), DutyAdviceDate = pDutyAdviceDate, BOEStatus = IFNULL(pBOEStatus, ''), DateUpdated = IFNULL(pDateUpdated, NOW()), UserID = pUserID,
    DutyPaid = IFNULL(pDutyPaid, 0), EmployeeID = IFNULL(pEmployeeID, 0), OffenceReason = IFNULL(pOffenceReason, ''), PenaltyRaised = IFNULL(pPenaltyRaised, 0),
    DutyDifference = IFNULL(pDutyDifference, 0), OffenseDate = IF(pOffenseDate > '2001-01-01', pOffenseDate, NULL), FOB = IFNULL(pFOB, 0), FOBCurrency = IFNULL(pFOBCurrency, ''),
    CurrencyRate = IFNULL(pCurrencyRate, 0), DutyPaidByEntity = IFNULL(pDutyPaidByEntity, '')
  WHERE norrarixid = pitemid;
END //
DELIMITER ;
