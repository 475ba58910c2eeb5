DELIMITER //
-- Whether one day's petty cash summary is approved (DailySummaryApproval), as the report prints it.
CREATE PROCEDURE SelectDailySummaryApproval(IN pdate DATE)
BEGIN
  SELECT IF(IFNULL(MAX(approved), 0) = 1, 'APPROVED', 'NOT APPROVED') Approved FROM dailysummaryapprovals WHERE summarydate = pdate;
END //
DELIMITER ;
