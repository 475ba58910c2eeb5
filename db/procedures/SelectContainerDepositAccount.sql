DELIMITER //
CREATE PROCEDURE SelectContainerDepositAccount(IN pCurrencyId INT)
BEGIN
  SELECT ai.accountItemId, ai.accountItemName, ai.accountItemType, ai.accountItemBalance, a.accountid, a.accountName, a.accountType AccountType, a.accountBalance
  FROM accountitems ai INNER JOIN accounts a ON a.accountid = ai.accountid
  WHERE a.CurrencyID = pCurrencyId AND a.accountName LIKE '%Container Deposit%'
  ORDER BY a.accountName, ai.accountItemName;
END //
DELIMITER ;
