DELIMITER //
CREATE PROCEDURE trialbalanceByDate(IN pDateFrom DATE, IN pDateTo DATE)
BEGIN
  SELECT a.AccountNumber accountNumber, IFNULL(ai.accountItemName, '') accItemName, SUM(l.Dr) Dr, SUM(l.Cr) Cr, a.accountName AccountName, a.accountType AccountType
  FROM vwtransactionlines l
    INNER JOIN accounts a ON a.accountid = l.accountid
    LEFT JOIN accountitems ai ON ai.accountItemId = l.accountItemId
  WHERE DATE(l.transDate) BETWEEN pDateFrom AND pDateTo
  GROUP BY a.AccountNumber, a.accountName, a.accountType, ai.accountItemName
  ORDER BY a.accountType, a.accountName;
END //
DELIMITER ;
