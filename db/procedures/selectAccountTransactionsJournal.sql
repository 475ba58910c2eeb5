DELIMITER //
-- Chart of Accounts > an account's transactions (Details): every entry of the period that touches the account, in
-- full as the journal holds it, its debit line then its credit line, each with its own account item's name.
CREATE PROCEDURE selectAccountTransactionsJournal(IN pdatefrom DATE, IN pdateto DATE, IN pAccID INT)
BEGIN
  SELECT l.transDate datepaid, l.transDescription TransactionDescription, l.Dr, l.Cr, l.Dr - l.Cr balance,
    IF(l.Dr <> 0, IFNULL(ai.accountItemName, IFNULL(a.accountName, '')), '') DrName,
    IF(l.Cr <> 0, IFNULL(ai.accountItemName, IFNULL(a.accountName, '')), '') CrName
  FROM vwtransactionlines l
    INNER JOIN transactions t ON t.transactionID = l.transactionID
    LEFT JOIN accounts a ON a.accountid = l.accountid
    LEFT JOIN accountitems ai ON ai.accountItemId = l.accountItemId
  WHERE (t.DrAccountID = pAccID OR t.CrAccountID = pAccID) AND DATE(l.transDate) BETWEEN pdatefrom AND pdateto
  ORDER BY l.transDate, l.transactionID, l.Cr;
END //
DELIMITER ;
