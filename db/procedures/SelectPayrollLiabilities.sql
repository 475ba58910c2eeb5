DELIMITER //
-- Bank/Cash Balance & Transactions > Payroll Liabilities: what the payroll still owes, by account: each liability
-- account that a processed salary (SAL-<id>, ProcessEmployeeSalary) credited, with what is left on it in the books
-- (credits less debits, so the salaries, tax and contributions paid out since are taken off).
CREATE PROCEDURE SelectPayrollLiabilities()
BEGIN
  SELECT a.accountName AccountName, a.accountType AccountType, SUM(l.Cr - l.Dr) Amount
  FROM accounts a INNER JOIN vwtransactionlines l ON l.accountid = a.accountid
  WHERE a.accountid IN (SELECT t.CrAccountID FROM transactions t INNER JOIN accounts c ON c.accountid = t.CrAccountID
                        WHERE t.EntryKey LIKE 'SAL-%' AND c.accountType LIKE 'Liabilit%')
  GROUP BY a.accountid, a.accountName, a.accountType
  ORDER BY a.accountName;
END //
DELIMITER ;
