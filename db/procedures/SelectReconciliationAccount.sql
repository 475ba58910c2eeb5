DELIMITER //
CREATE PROCEDURE SelectReconciliationAccount()
BEGIN
  SELECT ai.accountItemId, ai.accountItemName, ai.accountItemType, ai.accountItemBalance, a.accountid, a.accountName, a.accountType AccountType, a.accountBalance
  FROM accountitems ai INNER JOIN accounts a ON a.accountid = ai.accountid
  WHERE (a.subaccountType = 'Bank' OR a.accountName LIKE '%Bank%')
  ORDER BY a.accountName, ai.accountItemName;
END //
DELIMITER ;
