DELIMITER //
CREATE PROCEDURE selectpayrollSSTiers(IN pcontribution_typeID INT)
BEGIN
  SELECT t.tierID, t.tierName, t.contributionID, t.tierPercent, t.accountID, IFNULL(a.accountName, '') AccountName,
    IFNULL(ac.accountCategoryName, '') AccountCategoryName, t.accountItemID, IFNULL(ai.accountItemName, '') accountItemName, t.Tier
  FROM payrollsstierss t
    LEFT JOIN accounts a ON a.accountid = t.accountID
    LEFT JOIN acc_accountcategories ac ON ac.accountcategoryid = a.accountcategoryid
    LEFT JOIN accountitems ai ON ai.accountItemId = t.accountItemID
  WHERE t.contributionID = pcontribution_typeID
  ORDER BY t.Tier, t.tierName;
END //
DELIMITER ;
