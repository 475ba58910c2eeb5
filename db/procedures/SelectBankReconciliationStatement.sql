DELIMITER //
-- The reconciliation items of bank pBankId saved for period ends from pdate1 to pdate2.
CREATE PROCEDURE SelectBankReconciliationStatement(IN pdate1 DATE, IN pdate2 DATE, IN pBankId INT)
BEGIN
  SELECT r.ReconId, r.ReconciliationDate, r.Adjustment, r.Details, r.Amount, r.CashBookBalance, IFNULL(b.bankname, '') bankname,
    IFNULL(fc.currencysymbol, '') currencysymbol
  FROM reconciliationstatements r LEFT JOIN banks b ON b.bankid = r.BankId LEFT JOIN freightcurrencies fc ON fc.freightcurrencyid = b.CurrencyID
  WHERE r.BankId = pBankId AND r.ReconciliationDate BETWEEN pdate1 AND pdate2
  ORDER BY r.ReconciliationDate, r.ReconId;
END //
DELIMITER ;
