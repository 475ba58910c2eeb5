DELIMITER //
CREATE PROCEDURE selectMarketingEstimates()
BEGIN
  -- How many estimates made by users outside accounts are neither approved nor sent yet.
  SELECT COUNT(*) estNo FROM estimates e LEFT JOIN users u ON u.userid = e.userid
    WHERE e.Approved = 0 AND e.DateSent IS NULL AND IFNULL(u.usergroup, '') NOT IN ('Accounts', 'Accounting');
END //
DELIMITER ;
