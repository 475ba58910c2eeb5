DELIMITER //
CREATE PROCEDURE GeneralLedgerBank(IN pdateFrom DATE, IN pdateTo DATE)
BEGIN
  SELECT t.transactionID, t.transactionNumber, t.transDescription transactionDescription, t.transAmount AmountPaid, t.transDate DatePaid, t.receiptNumber,
    t.DrAccountName DrName, t.CrAccountName CrName, IF(t.DrAccountType = 'Bank', t.transAmount, 0) Dr, IF(t.CrAccountType = 'Bank', t.transAmount, 0) Cr,
    t.bankID, IFNULL(b.bankname, '') BankName
  FROM transactions t LEFT JOIN banks b ON b.bankid = t.bankID
  WHERE (t.DrAccountType = 'Bank' OR t.CrAccountType = 'Bank') AND DATE(t.transDate) BETWEEN pdateFrom AND pdateTo
  ORDER BY t.transDate, t.transactionID;
END //
DELIMITER ;
