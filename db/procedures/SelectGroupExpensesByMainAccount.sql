DELIMITER //
CREATE PROCEDURE SelectGroupExpensesByMainAccount(IN pDateFrom DATE, IN pDateTo DATE)
BEGIN
  SELECT IFNULL(ch.chargename, t.transDescription) ChargeName, t.DrAccountType AccountType, t.transDate DatePaid, IFNULL(a.accountName, '') MainAccount,
    IFNULL(a.accountName, '') AccountName, t.DrAccountName SubAccount, t.transAmount AmountPaid
  FROM transactions t
    LEFT JOIN accounts a ON a.accountid = t.DrAccountID
    LEFT JOIN charges ch ON ch.chargeid = t.chargeid
  WHERE t.DrAccountType = 'Expense' AND DATE(t.transDate) BETWEEN pDateFrom AND pDateTo
  ORDER BY a.accountName, t.transDate;
END //
DELIMITER ;
