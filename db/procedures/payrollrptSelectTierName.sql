DELIMITER $$
CREATE PROCEDURE payrollrptSelectTierName()
BEGIN
  SELECT tierName TierName, tierPercent TierPercent FROM payrollsstierss ORDER BY tierID;
END$$
DELIMITER ;
