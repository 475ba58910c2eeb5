DELIMITER //
-- Income and expenses of the period month by month and client (the client an entry names, none for the office's own),
-- as the books hold them.
CREATE PROCEDURE SelectProfitAndLossByMonthAccrualAccounts(IN pDateFrom DATE, IN pDateTo DATE)
BEGIN
  SELECT IFNULL(om.BillOfLading, '') HouseBillOfLading, a.accountType AccountType, MIN(DATE(l.transDate)) DatePaid, DATE_FORMAT(MIN(l.transDate), '%b %Y') MonthPaid,
    SUM(IF(a.accountType = 'Income', l.Cr - l.Dr, l.Dr - l.Cr)) amountpaid, IFNULL(c.clientname, '') clientname, t.clientid ClientID,
    SUM(IF(a.accountType = 'Expense', l.Dr - l.Cr, 0)) ExpAmountPaid, SUM(IF(a.accountType = 'Income', l.Cr - l.Dr, 0)) IncAmountPaid,
    IFNULL(ai.accountItemName, a.accountName) ChargeName, a.accountName AccountName, EXTRACT(YEAR_MONTH FROM l.transDate) MonthID
  FROM vwtransactionlines l
    INNER JOIN transactions t ON t.transactionID = l.transactionID
    INNER JOIN accounts a ON a.accountid = l.accountid
    LEFT JOIN accountitems ai ON ai.accountItemId = l.accountItemId
    LEFT JOIN clients c ON c.ClientId = t.clientid
    LEFT JOIN norrarix n ON n.norrarixid = t.norrarixid
    LEFT JOIN oceanmasters om ON om.oceanmasterid = n.oceanmasterid
  WHERE DATE(l.transDate) BETWEEN pDateFrom AND pDateTo AND a.accountType IN ('Income', 'Expense')
  GROUP BY EXTRACT(YEAR_MONTH FROM l.transDate), t.clientid, om.BillOfLading, c.clientname, a.accountType, a.accountName, ai.accountItemName
  ORDER BY MonthID, clientname, a.accountType DESC, a.accountName;
END //
DELIMITER ;
