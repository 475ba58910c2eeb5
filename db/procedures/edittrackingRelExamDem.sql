DELIMITER //
CREATE PROCEDURE edittrackingRelExamDem(IN pitemid INT, IN pShipReleaseDate DATETIME, IN pDestination VARCHAR(150), IN pTerminalReleaseDate DATETIME, IN pTerminalCharges DECIMAL(16,2),
  IN pexamEndDate DATETIME, IN pexamStartDate DATETIME, IN prelNotes VARCHAR(500), IN pShipRel TINYINT(1), IN pTermRel TINYINT(1), IN pExamStart TINYINT(1), IN pExamEnd TINYINT(1),
  IN pEmpID INT, IN pMDAInspection TINYINT(1), IN pDateMDAInspection DATETIME, IN pDateUpdated DATETIME, IN pUserID INT, IN pDemurragePaidByClient DECIMAL(16,2),
  IN pDemurragePaidByCompany DECIMAL(16,2), IN pDemurrageDatePaid DATETIME, IN pDemurrageAmount DECIMAL(16,2), IN pRFB TINYINT(1), IN pExaminationStatus VARCHAR(100))
BEGIN
  UPDATE trackingrelexam SET ShippinglineReleaseDate = IF(pShipRel, pShipReleaseDate, NULL), Destination = IFNULL(pDestination, ''),
    TerminalReleaseDate = IF(pTermRel, pTerminalReleaseDate, NULL), TerminalCharges = IFNULL(pTerminalCharges, 0),
    ExamEnddate = IF(pExamEnd, pexamEndDate, NULL), ExamStartdate = IF(pExamStart, pexamStartDate, NULL), RelNotes = IFNULL(prelNotes, ''),
    ShipRel = IFNULL(pShipRel, 0), TermRel = IFNULL(pTermRel, 0), ExamStart = IFNULL(pExamStart, 0), ExamEnd = IFNULL(pExamEnd, 0), EmployeeID = IFNULL(pEmpID, 0),
    MDAInspection = IFNULL(pMDAInspection, 0), DateMDAInspection = IF(IFNULL(pMDAInspection, 0) = 1, pDateMDAInspection, NULL), DateUpdated = IFNULL(pDateUpdated, NOW()),
    UserID = pUserID, ExamDemurragePaidByConsignee = IFNULL(pDemurragePaidByClient, 0), ExamDemurragePaidByCompany = IFNULL(pDemurragePaidByCompany, 0),
    ExamDemurrageDatePaid = IF(pDemurrageDatePaid > '2001-01-01', pDemurrageDatePaid, NULL), ExamDemurrageAmount = IFNULL(pDemurrageAmount, 0),
    ReadyForBilling = IFNULL(pRFB, 0), ExaminationStatus = IFNULL(pExaminationStatus, '')
  WHERE norrarixid = pitemid;
END //
DELIMITER ;
