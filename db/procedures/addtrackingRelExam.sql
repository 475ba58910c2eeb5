DELIMITER //
CREATE PROCEDURE addtrackingRelExam(IN pitemid INT, IN pShipReleaseDate DATETIME, IN pTerminalReleaseDate DATETIME, IN pexamEndDate DATETIME, IN pexamStartDate DATETIME, IN prelNotes VARCHAR(500),
  IN pShipRel TINYINT(1), IN pTermRel TINYINT(1), IN pExamStart TINYINT(1), IN pExamEnd TINYINT(1), IN pMDAInspection TINYINT(1), IN pDateMDAInspection DATETIME, IN pDateUpdated DATETIME, IN pUserID INT)
BEGIN
  -- A date is kept only where its flag is set.
  INSERT INTO trackingrelexam (norrarixid, ShippinglineReleaseDate, TerminalReleaseDate, ExamStartdate, ExamEnddate, RelNotes, ShipRel, TermRel, ExamStart, ExamEnd,
    MDAInspection, DateMDAInspection, DateUpdated, UserID)
  VALUES (pitemid, IF(pShipRel, pShipReleaseDate, NULL), IF(pTermRel, pTerminalReleaseDate, NULL), IF(pExamStart, pexamStartDate, NULL), IF(pExamEnd, pexamEndDate, NULL),
    IFNULL(prelNotes, ''), IFNULL(pShipRel, 0), IFNULL(pTermRel, 0), IFNULL(pExamStart, 0), IFNULL(pExamEnd, 0), IFNULL(pMDAInspection, 0),
    IF(IFNULL(pMDAInspection, 0) = 1, pDateMDAInspection, NULL), IFNULL(pDateUpdated, NOW()), pUserID);
  INSERT INTO norrarixtracking (norrarixid, eventname, eventstatus, details, userid)
  VALUES (pitemid, 'EXAMINATION', IF(pExamEnd, 'EXAMINED', IF(pExamStart, 'STARTED', 'PENDING')), IFNULL(prelNotes, ''), pUserID);
END //
DELIMITER ;
