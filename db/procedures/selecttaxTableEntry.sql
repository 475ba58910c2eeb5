DELIMITER //
CREATE PROCEDURE selecttaxTableEntry(IN pTaxTableID INT)
BEGIN
  SELECT t.taxID, t.taxName, t.taxTableID, t.taxValue, t.accountID, IFNULL(a.accountName, '') AccountName, IFNULL(ac.AccountCategoryName, '') AccountCategoryName,
    t.accountItemID, IFNULL(ai.accountItemName, '') accountItemName, t.Levy
  FROM taxTableEntrys t
    LEFT JOIN accounts a ON a.accountid = t.accountID
    LEFT JOIN acc_accountcategories ac ON ac.accountcategoryid = a.accountcategoryid
    LEFT JOIN accountitems ai ON ai.accountItemId = t.accountItemID
  WHERE t.taxTableID = pTaxTableID;
END //
DELIMITER ;
