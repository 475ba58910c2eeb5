DELIMITER //
CREATE PROCEDURE addpayrollSSTiers(IN ptierName VARCHAR(100), IN ptier VARCHAR(50), IN ptierPercent DECIMAL(8,4), IN pAccountId INT, IN pAccountItemId INT, IN pcontribution_typeID INT)
BEGIN
  INSERT INTO payrollsstierss (tierName, Tier, tierPercent, accountID, accountItemID, contributionID)
  VALUES (ptierName, IFNULL(ptier, ''), ptierPercent, pAccountId, pAccountItemId, pcontribution_typeID);
END //
DELIMITER ;
