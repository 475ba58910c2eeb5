DELIMITER //
-- Margins Transactions: every line of the books on an income or expense account in the period, with the account on
-- the other side of its entry (PaymentType) and the margin running through the period (income credited less
-- expenses debited).
CREATE PROCEDURE selectDetailAccountTransactions(IN pdatefrom DATE, IN pdateto DATE)
BEGIN
  SELECT a.accountType IncType, IF(l.Dr <> 0, t.CrAccountName, t.DrAccountName) PaymentType, l.transDate datepaid,
    IF(t.receiptNumber <> '', t.receiptNumber, IF(t.VourcherNo <> '', t.VourcherNo, t.EntryKey)) ReceiptNumber, IFNULL(c.clientname, '') Clientname,
    l.transDescription Memo, CONCAT(a.accountName, IF(IFNULL(ai.accountItemName, a.accountName) = a.accountName, '', CONCAT(' : ', ai.accountItemName))) AccName,
    l.Dr, l.Cr, SUM(l.Cr - l.Dr) OVER (ORDER BY l.transDate, l.transactionID, l.Cr ROWS UNBOUNDED PRECEDING) Balance
  FROM vwtransactionlines l
    INNER JOIN transactions t ON t.transactionID = l.transactionID
    INNER JOIN accounts a ON a.accountid = l.accountid
    LEFT JOIN accountitems ai ON ai.accountItemId = l.accountItemId
    LEFT JOIN clients c ON c.ClientId = t.clientid
  WHERE a.accountType IN ('Income', 'Expense') AND DATE(l.transDate) BETWEEN pdatefrom AND pdateto
  ORDER BY l.transDate, l.transactionID, l.Cr;
END //
DELIMITER ;
