DELIMITER //
-- Movements of one bank in the period (transactions posted against it), with a running balance.
CREATE PROCEDURE selectbankaccount(IN pdatefrom DATE, IN pdateto DATE, IN pbankid INT)
BEGIN
  SELECT t.transDate banktransstamp, t.transDescription bankTransType, t.transAmount bankTransAmount,
    IF(t.DrAccountName <> '', t.DrAccountName, t.CrAccountName) Account,
    SUM(t.transAmount) OVER (ORDER BY t.transDate, t.transactionID) bankBalance
  FROM transactions t
  WHERE t.bankID = pbankid AND DATE(t.transDate) BETWEEN pdatefrom AND pdateto
  ORDER BY t.transDate, t.transactionID;
END //
DELIMITER ;
