DELIMITER //
CREATE PROCEDURE SelectCashBalance(IN pCurrencyId INT)
BEGIN
  SELECT ai.accountItemId, ai.accountItemBalance cashbalance
  FROM accountitems ai INNER JOIN accounts a ON a.accountid = ai.accountid
  WHERE a.CurrencyID = pCurrencyId AND (ai.accountItemName = 'Cash' OR ((a.subaccountType IN ('Cash', 'Bank') OR a.accountName LIKE '%Cash%') AND a.accountName NOT LIKE '%Petty%' AND ai.accountItemName <> 'Petty Cash'))
  ORDER BY ai.accountItemId LIMIT 1;
END //
DELIMITER ;
