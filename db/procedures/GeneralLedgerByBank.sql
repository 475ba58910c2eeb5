DELIMITER //
-- The bank journal of one bank (pBankID) in the period: the lines of the books that go into (Dr) or out of (Cr) it.
CREATE PROCEDURE GeneralLedgerByBank(IN pdateFrom DATE, IN pdateTo DATE, IN pBankID INT)
BEGIN
  SELECT l.transactionID, l.Dr + l.Cr AmountPaid, l.transDate DatePaid, l.transDescription transactionDescription,
    IF(l.Dr <> 0, IFNULL(ai.accountItemName, ''), '') DrName, l.Dr, IF(l.Cr <> 0, IFNULL(ai.accountItemName, ''), '') CrName, l.Cr,
    l.transactionNumber, l.bankid bankID, IFNULL(b.bankname, '') BankName, t.receiptNumber
  FROM vwtransactionlines l
    INNER JOIN transactions t ON t.transactionID = l.transactionID
    LEFT JOIN accountitems ai ON ai.accountItemId = l.accountItemId
    LEFT JOIN banks b ON b.bankid = l.bankid
  WHERE l.bankid = pBankID AND DATE(l.transDate) BETWEEN pdateFrom AND pdateTo
  ORDER BY l.transDate, l.transactionID, l.Cr;
END //
DELIMITER ;
