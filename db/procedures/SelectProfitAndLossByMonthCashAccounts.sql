DELIMITER //
-- Income and expenses of the period month by month on a cash basis: only the lines whose entry's other side is a bank,
-- cash or petty cash item (money received or paid); one row a month and account item.
CREATE PROCEDURE SelectProfitAndLossByMonthCashAccounts(IN pDateFrom DATE, IN pDateTo DATE)
BEGIN
  SELECT IFNULL(ai.accountItemName, a.accountName) ChargeName, a.accountType AccountType, MIN(DATE(l.transDate)) DatePaid, DATE_FORMAT(MIN(l.transDate), '%b %Y') MonthPaid,
    SUM(IF(a.accountType = 'Income', l.Cr - l.Dr, l.Dr - l.Cr)) amountpaid, a.accountName AccountName, EXTRACT(YEAR_MONTH FROM l.transDate) MonthID,
    SUM(IF(a.accountType = 'Expense', l.Dr - l.Cr, 0)) ExpAmountPaid, SUM(IF(a.accountType = 'Income', l.Cr - l.Dr, 0)) IncAmountPaid
  FROM vwtransactionlines l
    INNER JOIN accounts a ON a.accountid = l.accountid
    LEFT JOIN accountitems ai ON ai.accountItemId = l.accountItemId
  WHERE DATE(l.transDate) BETWEEN pDateFrom AND pDateTo AND a.accountType IN ('Income', 'Expense')
    AND EXISTS (SELECT 1 FROM vwtransactionlines o LEFT JOIN accountitems oi ON oi.accountItemId = o.accountItemId
      WHERE o.transactionID = l.transactionID AND (o.Dr - o.Cr) * (l.Dr - l.Cr) < 0 AND (o.bankid <> 0 OR oi.accountItemName IN ('Checking Account', 'Cash', 'Petty Cash')))
  GROUP BY EXTRACT(YEAR_MONTH FROM l.transDate), a.accountType, a.accountName, ai.accountItemName
  ORDER BY MonthID, a.accountType DESC, a.accountName, ChargeName;
END //
DELIMITER ;
