DELIMITER //
-- Movements of one bank in the period from the books: money into it is a deposit, out of it a withdrawal.
CREATE PROCEDURE selectbankaccount(IN pdatefrom DATE, IN pdateto DATE, IN pbankid INT)
BEGIN
  SELECT m.transDate banktransstamp, IF(m.DrBankID = pbankid, 'DEPOSIT', 'WITHDRAWAL') bankTransType, m.transAmount bankTransAmount,
    IF(m.DrBankID = pbankid, m.CrAccountName, m.DrAccountName) Account,
    SUM(IF(m.DrBankID = pbankid, m.transAmount, -m.transAmount)) OVER (ORDER BY m.transDate, m.transactionID) bankBalance
  FROM transactions m
  WHERE (m.DrBankID = pbankid OR m.CrBankID = pbankid) AND DATE(m.transDate) BETWEEN pdatefrom AND pdateto
  ORDER BY m.transDate, m.transactionID;
END //
DELIMITER ;
