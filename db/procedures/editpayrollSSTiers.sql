DELIMITER //
CREATE PROCEDURE editpayrollSSTiers(IN ptierID INT, IN ptier VARCHAR(50), IN ptierName VARCHAR(100), IN pcontribution_typeID INT, IN ptierPercent DECIMAL(8,4), IN pAccountId INT, IN paccountItemId INT)
BEGIN
  UPDATE payrollsstierss SET Tier = IFNULL(ptier, ''), tierName = ptierName, contributionID = pcontribution_typeID, tierPercent = ptierPercent,
    accountID = pAccountId, accountItemID = paccountItemId
  WHERE tierID = ptierID;
END //
DELIMITER ;
