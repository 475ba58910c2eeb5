DELIMITER $$
CREATE PROCEDURE selectAllpayrollSSTiers()
BEGIN
  SELECT tierID, tierName, contributionID, tierPercent, accountID, accountItemID, Tier FROM payrollsstierss ORDER BY tierID;
END$$
DELIMITER ;
