DELIMITER //
-- The freight accounts' debits and credits from transactions, where every freight receipt, payment, fee and transfer is
-- posted.
CREATE PROCEDURE trialBalanceFreight()
BEGIN
  SELECT a.AccountNumber accountNumber, IFNULL(ai.accountItemName, '') accItemName, SUM(l.Dr) Dr, SUM(l.Cr) Cr, a.accountName AccountName, a.accountType AccountType
  FROM vwtransactionlines l
    INNER JOIN accounts a ON a.accountid = l.accountid
    LEFT JOIN accountitems ai ON ai.accountItemId = l.accountItemId
  WHERE (a.subaccountType = 'Freight' OR a.accountName LIKE '%Freight%' OR a.accountName LIKE '%Sterling%')
  GROUP BY a.AccountNumber, a.accountName, a.accountType, ai.accountItemName
  ORDER BY a.accountType, a.accountName;
END //
DELIMITER ;
