DELIMITER //
-- The expenses of the period month by month and expense account item, from the books.
CREATE PROCEDURE SelectGroupYearExpensesByMonth(IN pDateFrom DATE, IN pDateTo DATE)
BEGIN
  SELECT IFNULL(ai.accountItemName, a.accountName) ChargeName, a.accountType AccountType, MIN(DATE(l.transDate)) DatePaid, SUM(l.Dr - l.Cr) Total,
    IFNULL(cat.accountCategoryName, a.accountType) MainAccount, a.accountName AccountName, IFNULL(ai.accountItemName, '') SubAccount
  FROM vwtransactionlines l
    INNER JOIN accounts a ON a.accountid = l.accountid
    LEFT JOIN accountitems ai ON ai.accountItemId = l.accountItemId
    LEFT JOIN acc_accountcategories cat ON cat.accountcategoryid = a.accountcategoryid
  WHERE a.accountType = 'Expense' AND DATE(l.transDate) BETWEEN pDateFrom AND pDateTo
  GROUP BY EXTRACT(YEAR_MONTH FROM l.transDate), cat.accountCategoryName, a.accountType, a.accountName, ai.accountItemName
  ORDER BY DatePaid, AccountName, ChargeName;
END //
DELIMITER ;
