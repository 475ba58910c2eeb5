DELIMITER //
-- Chart of Accounts > an account's transactions (Summary): the account's own lines of the books in the period, each
-- with its debit or credit, the account on the other side of the entry, and the balance the account runs to (what
-- it held before the period, then each line: debit adds, credit subtracts, as postTransaction keeps it).
CREATE PROCEDURE selectAccountTransactions(IN pdatefrom DATE, IN pdateto DATE, IN pAccID INT)
BEGIN
  SELECT l.transDate datepaid, l.transDescription TransactionDescription, l.Dr, l.Cr,
    IF(l.Dr <> 0, IF(t.CrAccountName <> '', t.CrAccountName, IFNULL(ca.accountName, '')), '') DrName,
    IF(l.Cr <> 0, IF(t.DrAccountName <> '', t.DrAccountName, IFNULL(da.accountName, '')), '') CrName,
    IFNULL((SELECT SUM(o.Dr - o.Cr) FROM vwtransactionlines o WHERE o.accountid = pAccID AND DATE(o.transDate) < pdatefrom), 0)
      + SUM(l.Dr - l.Cr) OVER (ORDER BY l.transDate, l.transactionID, l.Cr ROWS UNBOUNDED PRECEDING) balance
  FROM vwtransactionlines l
    INNER JOIN transactions t ON t.transactionID = l.transactionID
    LEFT JOIN accounts da ON da.accountid = t.DrAccountID
    LEFT JOIN accounts ca ON ca.accountid = t.CrAccountID
  WHERE l.accountid = pAccID AND DATE(l.transDate) BETWEEN pdatefrom AND pdateto
  ORDER BY l.transDate, l.transactionID, l.Cr;
END //
DELIMITER ;
