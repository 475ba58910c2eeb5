DELIMITER //
-- A new account of the chart with its items (no screen adds items): one item for each sub-account category of the
-- account's category (acc_subaccountcategories: Checking Account, Cash, Petty Cash, Savings Account of Current Assets), or, for a
-- category without any, one item bearing the account's name. The first item carries the opening balance.
CREATE PROCEDURE addaccount(IN paccountCategoryid INT, IN paccountType VARCHAR(50), IN psubaccountType VARCHAR(50), IN paccountName VARCHAR(150), IN paccountBalance DECIMAL(16,2), IN pCurrencyId INT, IN pAccountNumber VARCHAR(50), IN pAccountDescription VARCHAR(255))
BEGIN
  DECLARE newID INT;
  INSERT INTO accounts (accountcategoryid, accountType, subaccountType, accountName, accountBalance, CurrencyID, AccountNumber, AccountDescription)
  VALUES (paccountCategoryid, paccountType, IFNULL(psubaccountType, ''), paccountName, paccountBalance, pCurrencyId, IFNULL(pAccountNumber, ''), IFNULL(pAccountDescription, ''));
  SET newID = LAST_INSERT_ID();
  INSERT INTO accountitems (accountid, accountItemName, accountItemType)
  SELECT newID, s.SubaccountCategoryName, paccountType FROM acc_subaccountcategories s WHERE s.accountCategoryId = paccountCategoryid ORDER BY s.SubaccountCategoryId;
  IF ROW_COUNT() = 0 THEN
    INSERT INTO accountitems (accountid, accountItemName, accountItemType) VALUES (newID, paccountName, paccountType);
  END IF;
  UPDATE accountitems SET accountItemBalance = IFNULL(paccountBalance, 0) WHERE accountid = newID ORDER BY accountItemId LIMIT 1;
END //
DELIMITER ;
