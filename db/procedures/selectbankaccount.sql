DELIMITER //
-- Movements of one bank in the period (transactions posted against it): a deposit debits the bank's own account, anything else is a withdrawal.
CREATE PROCEDURE selectbankaccount(IN pdatefrom DATE, IN pdateto DATE, IN pbankid INT)
BEGIN
  SELECT m.transDate banktransstamp, IF(m.deposit, 'DEPOSIT', 'WITHDRAWAL') bankTransType, m.transAmount bankTransAmount,
    IF(m.deposit, m.CrAccountName, m.DrAccountName) Account,
    SUM(IF(m.deposit, m.transAmount, -m.transAmount)) OVER (ORDER BY m.transDate, m.transactionID) bankBalance
  FROM (SELECT t.*, (b.AccountID <> 0 AND t.DrAccountID = b.AccountID AND t.DrAccountItemID = b.AccountItemID) deposit
        FROM transactions t JOIN banks b ON b.bankid = t.bankID
        WHERE t.bankID = pbankid AND DATE(t.transDate) BETWEEN pdatefrom AND pdateto) m
  ORDER BY m.transDate, m.transactionID;
END //
DELIMITER ;
