DELIMITER //
-- The office's expenses of the period from the books (General Expenses): every debit to an expense account, with its
-- description and the expense account item.
CREATE PROCEDURE selectExpenses(IN pdate DATE, IN pdate1 DATE)
BEGIN
  SELECT l.transDate datepaid, l.transDescription TransactionDescription, IFNULL(ai.accountItemName, a.accountName) expensetype, l.Dr - l.Cr amountpaid
  FROM vwtransactionlines l
    INNER JOIN accounts a ON a.accountid = l.accountid
    LEFT JOIN accountitems ai ON ai.accountItemId = l.accountItemId
  WHERE a.accountType = 'Expense' AND DATE(l.transDate) BETWEEN pdate AND pdate1
  ORDER BY l.transDate, l.transactionID;
END //
DELIMITER ;
