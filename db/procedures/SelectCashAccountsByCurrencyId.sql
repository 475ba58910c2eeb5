DELIMITER //
CREATE PROCEDURE SelectCashAccountsByCurrencyId(IN pCurrencyId INT)
BEGIN
  SELECT ai.accountItemId, ai.accountItemName, ai.accountItemType, ai.accountItemBalance, a.accountid, a.accountName, a.accountType AccountType, a.accountBalance
  FROM accountitems ai INNER JOIN accounts a ON a.accountid = ai.accountid
  WHERE a.CurrencyID = pCurrencyId AND (ai.accountItemName = 'Cash' OR ((a.subaccountType IN ('Cash', 'Bank') OR a.accountName LIKE '%Cash%') AND a.accountName NOT LIKE '%Petty%' AND ai.accountItemName <> 'Petty Cash'))
  ORDER BY a.accountName, ai.accountItemName;
END //
DELIMITER ;
