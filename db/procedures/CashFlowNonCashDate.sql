DELIMITER //
CREATE PROCEDURE CashFlowNonCashDate(IN pDateFrom DATE, IN pDateTo DATE)
BEGIN
  SELECT IFNULL(ai.accountItemName, a.accountName) accName, SUM(l.Dr) Dr, SUM(l.Cr) Cr
  FROM vwtransactionlines l
    INNER JOIN accounts a ON a.accountid = l.accountid
    LEFT JOIN accountitems ai ON ai.accountItemId = l.accountItemId
  WHERE DATE(l.transDate) BETWEEN pDateFrom AND pDateTo AND (a.accountType = 'Fixed Assets' OR a.accountcategoryid IN (SELECT accountcategoryid FROM acc_accountcategories WHERE accountCategoryName = 'Fixed Assets'))
  GROUP BY a.accountName, ai.accountItemName
  ORDER BY accName;
END //
DELIMITER ;
