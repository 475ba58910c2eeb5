DELIMITER //
CREATE PROCEDURE SelectCustomerDepositAccount(IN pCurrencyId INT)
BEGIN
  SELECT ai.accountItemId, ai.accountItemName, ai.accountItemType, ai.accountItemBalance, a.accountid, a.accountName, a.accountType AccountType, a.accountBalance
  FROM accountitems ai INNER JOIN accounts a ON a.accountid = ai.accountid
  WHERE a.CurrencyID = pCurrencyId AND a.accountType = 'Liability' AND a.accountName LIKE '%Deposit%'
  ORDER BY a.accountName, ai.accountItemName;
END //
DELIMITER ;
