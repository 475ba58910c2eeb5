DELIMITER //
CREATE PROCEDURE selecttrackingboe(IN pitemid INT)
BEGIN
  SELECT norrarixid, billofentrynumber, IFNULL(dateendorsed, '2001-01-01') dateendorsed, datedutypaid, DutyAmount, BOERemarks, UnifiedManifest, OfficeTrackingNo,
    IFNULL(DutyAdviceDate, '2001-01-01') DutyAdviceDate, BOEStatus, DutyCurrency, IFNULL(DateUpdated, BOEStamp) BOEStamp, OffenceReason, PenaltyRaised, DutyDifference,
    IFNULL(OffenseDate, '2001-01-01') OffenseDate, FOB, FOBCurrency, CurrencyRate, DutyPaidByEntity, DutyPaid, EmployeeID
  FROM trackingboe WHERE norrarixid = pitemid;
END //
DELIMITER ;
