DELIMITER //
CREATE PROCEDURE SelectPettyCashAccountsByCurrencyId(IN pCurrencyId INT)
BEGIN
  SELECT ai.accountItemId, ai.accountItemName, ai.accountItemType, ai.accountItemBalance, a.accountid, a.accountName, a.accountType AccountType, a.accountBalance
  FROM accountitems ai INNER JOIN accounts a ON a.accountid = ai.accountid
  WHERE a.CurrencyID = pCurrencyId AND (ai.accountItemName = 'Petty Cash' OR a.subaccountType = 'Petty Cash' OR a.accountName LIKE '%Petty Cash%')
  ORDER BY a.accountName, ai.accountItemName;
END //
DELIMITER ;
