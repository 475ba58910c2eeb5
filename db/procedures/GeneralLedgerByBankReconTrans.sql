DELIMITER //
-- What the books hold for one bank in the period (Bank Reconciliation): money in (Dr) and out (Cr) of bank pBankID.
CREATE PROCEDURE GeneralLedgerByBankReconTrans(IN pdateFrom DATE, IN pdateTo DATE, IN pBankID INT)
BEGIN
  SELECT t.transactionID TransactionID, t.transDate DatePaid, t.transDescription TransactionDescription, t.DrAccountName DrName, t.CrAccountName CrName,
    IF(t.DrBankID = pBankID, t.transAmount, 0) Dr, IF(t.CrBankID = pBankID, t.transAmount, 0) Cr, t.transactionNumber, 0 Checked
  FROM transactions t
  WHERE (t.DrBankID = pBankID OR t.CrBankID = pBankID) AND DATE(t.transDate) BETWEEN pdateFrom AND pdateTo
  ORDER BY t.transDate, t.transactionID;
END //
DELIMITER ;
