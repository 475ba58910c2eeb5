DELIMITER //
-- The inventory lines of the cash flow statement: the books keep no inventory account type, so none.
CREATE PROCEDURE CashFlowInventoryDate(IN pDateFrom DATE, IN pDateTo DATE)
BEGIN
  SELECT IFNULL(ai.accountItemName, a.accountName) accName, SUM(l.Dr) Dr, SUM(l.Cr) Cr
  FROM vwtransactionlines l
    INNER JOIN accounts a ON a.accountid = l.accountid
    LEFT JOIN accountitems ai ON ai.accountItemId = l.accountItemId
  WHERE DATE(l.transDate) BETWEEN pDateFrom AND pDateTo AND a.accountType = 'Inventory'
  GROUP BY a.accountName, ai.accountItemName;
END //
DELIMITER ;
