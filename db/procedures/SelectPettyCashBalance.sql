DELIMITER //
CREATE PROCEDURE SelectPettyCashBalance(IN pCurrencyId INT)
BEGIN
  SELECT ai.accountItemId, ai.accountItemBalance cashbalance
  FROM accountitems ai INNER JOIN accounts a ON a.accountid = ai.accountid
  WHERE a.CurrencyID = pCurrencyId AND (ai.accountItemName = 'Petty Cash' OR a.subaccountType = 'Petty Cash' OR a.accountName LIKE '%Petty Cash%')
  ORDER BY ai.accountItemId LIMIT 1;
END //
DELIMITER ;
