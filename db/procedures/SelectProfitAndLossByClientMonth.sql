DELIMITER //
-- Every income and expense line of the period with its month and running balance (income less expenses so far).
CREATE PROCEDURE SelectProfitAndLossByClientMonth(IN pDateFrom DATE, IN pDateTo DATE)
BEGIN
  SELECT m.*, SUM(m.IncAmountPaid - m.ExpAmountPaid) OVER (ORDER BY m.datepaid, m.transactionID, m.AccountType ROWS UNBOUNDED PRECEDING) Balance
  FROM (
    SELECT l.transactionID, a.accountType IncType, IF(l.bankid <> 0, 'Bank', '') PaymentType, l.transDate datepaid, t.receiptNumber ReceiptNumber,
      IFNULL(c.clientname, '') Clientname, l.transDescription Memo, a.accountName AccName,
      IF(a.accountType = 'Expense', l.Dr - l.Cr, 0) ExpAmountPaid, IF(a.accountType = 'Income', l.Cr - l.Dr, 0) IncAmountPaid,
      CAST(EXTRACT(YEAR_MONTH FROM l.transDate) AS CHAR) MonthID, DATE_FORMAT(l.transDate, '%b') MonthPaid, CAST(YEAR(l.transDate) AS CHAR) YearPaid,
      a.accountType AccountType, IFNULL(ai.accountItemName, a.accountName) Chargename
    FROM vwtransactionlines l
      INNER JOIN transactions t ON t.transactionID = l.transactionID
      INNER JOIN accounts a ON a.accountid = l.accountid
      LEFT JOIN accountitems ai ON ai.accountItemId = l.accountItemId
      LEFT JOIN clients c ON c.ClientId = t.clientid
    WHERE DATE(l.transDate) BETWEEN pDateFrom AND pDateTo AND a.accountType IN ('Income', 'Expense')) m
  ORDER BY m.datepaid, m.transactionID;
END //
DELIMITER ;
