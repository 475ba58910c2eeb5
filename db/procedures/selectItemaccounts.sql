DELIMITER //
-- Every account item with the account it belongs to.
CREATE PROCEDURE selectItemaccounts()
BEGIN
  SELECT ai.accountItemId, ai.accountItemName, ai.accountItemType, ai.accountItemBalance, a.accountid, a.accountName, a.accountType AccountType, a.accountBalance
  FROM accountitems ai INNER JOIN accounts a ON a.accountid = ai.accountid
  ORDER BY a.accountName, ai.accountItemName;
END //
DELIMITER ;
