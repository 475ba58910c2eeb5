DELIMITER //
CREATE PROCEDURE addaccount(IN paccountCategoryid INT, IN paccountType VARCHAR(50), IN psubaccountType VARCHAR(50), IN paccountName VARCHAR(150), IN paccountBalance DECIMAL(16,2), IN pCurrencyId INT, IN pAccountNumber VARCHAR(50), IN pAccountDescription VARCHAR(255))
BEGIN
  INSERT INTO accounts (accountcategoryid, accountType, subaccountType, accountName, accountBalance, CurrencyID, AccountNumber, AccountDescription)
  VALUES (paccountCategoryid, paccountType, IFNULL(psubaccountType, ''), paccountName, paccountBalance, pCurrencyId, IFNULL(pAccountNumber, ''), IFNULL(pAccountDescription, ''));
END //
DELIMITER ;
