DELIMITER //
CREATE PROCEDURE selecttrackingRelExam(IN pitemid INT)
BEGIN
  -- Dates not set come back as 01-01-1970, which the examination page shows as not started.
  SELECT norrarixid, IFNULL(ShippinglineReleaseDate, '1970-01-01') ShippinglineReleaseDate, IFNULL(TerminalReleaseDate, '1970-01-01') TerminalReleaseDate,
    IFNULL(ExamStartdate, '1970-01-01') examStartDate, IFNULL(ExamEnddate, '1970-01-01') examEndDate, RelNotes relNotes, taskid, MDAInspection,
    IFNULL(DateMDAInspection, '2001-01-01') DateMDAInspection, ShippingLineCharges, TerminalCharges, IFNULL(DateUpdated, ExamStamp) ExamStamp, Destination,
    ExamDemurrageAmount, ExamDemurragePaidByConsignee, ExamDemurragePaidByCompany, IFNULL(ExamDemurrageDatePaid, '2001-01-01') ExamDemurrageDatePaid, ExaminationStatus
  FROM trackingrelexam WHERE norrarixid = pitemid;
END //
DELIMITER ;
