DELIMITER //
-- Approves (papproved 1) or withdraws the approval of one day's petty cash summary, and gives the day's state as
-- SelectDailySummaryApproval does.
CREATE PROCEDURE DailySummaryApproval(IN pdate DATE, IN papproved TINYINT)
BEGIN
  INSERT INTO dailysummaryapprovals (summarydate, approved) VALUES (pdate, IFNULL(papproved, 0))
    ON DUPLICATE KEY UPDATE approved = IFNULL(papproved, 0), stamp = NOW();
  CALL SelectDailySummaryApproval(pdate);
END //
DELIMITER ;
