DELIMITER //
CREATE PROCEDURE editaccount(IN paccountid INT, IN paccountCategoryid INT, IN paccountType VARCHAR(50), IN psubaccountType VARCHAR(50), IN paccountName VARCHAR(150), IN paccountBalance DECIMAL(16,2), IN pCurrencyId INT, IN pAccountNumber VARCHAR(50), IN pAccountDescription VARCHAR(255))
BEGIN
  UPDATE accounts SET accountcategoryid = paccountCategoryid, accountType = paccountType, subaccountType = IFNULL(psubaccountType, ''),
    accountName = paccountName, accountBalance = paccountBalance, CurrencyID = pCurrencyId, AccountNumber = IFNULL(pAccountNumber, ''),
    AccountDescription = IFNULL(pAccountDescription, '')
  WHERE accountid = paccountid;
END //
DELIMITER ;
