DELIMITER //
-- Estimates list > Update: when the quotation was requested and sent, whether the client approved it, why not, and remarks.
CREATE PROCEDURE UpdateEstimateDetails(IN quoteRequestDateInput DATETIME, IN dateSentInput DATETIME, IN approvedInput TINYINT(1),
  IN reasonNotApprovedInput VARCHAR(255), IN remarksInput VARCHAR(255), IN estimateIdInput INT)
BEGIN
  UPDATE estimates SET QuoteRequestDate = quoteRequestDateInput, DateSent = dateSentInput, Approved = IFNULL(approvedInput, 0),
    ReasonNotApproved = IFNULL(reasonNotApprovedInput, ''), Remarks = IFNULL(remarksInput, '')
  WHERE estimateid = estimateIdInput;
END //
DELIMITER ;
