DELIMITER //
-- The books of the period as journal lines (Ledger Transactions): each entry's debit line then its credit line, both
-- under the entry's transactionNumber, with the account item's name on its side and the bank of that line.
CREATE PROCEDURE GeneralLedger(IN pdateFrom DATE, IN pdateTo DATE)
BEGIN
  SELECT l.transactionID, l.Dr + l.Cr AmountPaid, l.transDate DatePaid, l.transDescription transactionDescription,
    IF(l.Dr <> 0, IFNULL(ai.accountItemName, IFNULL(a.accountName, '')), '') DrName, l.Dr, IF(l.Cr <> 0, IFNULL(ai.accountItemName, IFNULL(a.accountName, '')), '') CrName, l.Cr,
    l.transactionNumber, l.bankid bankID, IFNULL(b.bankname, '') BankName, t.receiptNumber
  FROM vwtransactionlines l
    INNER JOIN transactions t ON t.transactionID = l.transactionID
    LEFT JOIN accounts a ON a.accountid = l.accountid
    LEFT JOIN accountitems ai ON ai.accountItemId = l.accountItemId
    LEFT JOIN banks b ON b.bankid = l.bankid
  WHERE DATE(l.transDate) BETWEEN pdateFrom AND pdateTo
  ORDER BY l.transDate, l.transactionID, l.Cr;
END //
DELIMITER ;
