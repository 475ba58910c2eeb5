DELIMITER //
CREATE PROCEDURE rptTotalIncomeExpenseSummaryByPeriod(IN pDate1 DATE, IN pDate2 DATE)
BEGIN
  SELECT MONTH(t.transDate) MonthID, SUM(IF(t.DrAccountType = 'Expense', t.transAmount, 0)) ExpenseAmount,
    SUM(IF(t.CrAccountType = 'Income', t.transAmount, 0)) IncomeAmount, MONTHNAME(MIN(t.transDate)) ExpenseMonth
  FROM transactions t
  WHERE DATE(t.transDate) BETWEEN pDate1 AND pDate2
  GROUP BY YEAR(t.transDate), MONTH(t.transDate)
  ORDER BY YEAR(t.transDate), MONTH(t.transDate);
END //
DELIMITER ;
