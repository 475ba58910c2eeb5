DELIMITER //
-- Deletes the rows of the books numbered PTransactionNumber (Ledger Transactions, for transfers), taking back the
-- balances they moved (postTransaction).
CREATE PROCEDURE Deletetransactions(IN PTransactionNumber VARCHAR(50))
BEGIN
  UPDATE accountitems ai JOIN (SELECT accountItemId, SUM(Dr - Cr) amt FROM vwtransactionlines WHERE transactionNumber = PTransactionNumber GROUP BY accountItemId) m
    ON m.accountItemId = ai.accountItemId SET ai.accountItemBalance = ai.accountItemBalance - m.amt;
  UPDATE accounts a JOIN (SELECT accountid, SUM(Dr - Cr) amt FROM vwtransactionlines WHERE transactionNumber = PTransactionNumber GROUP BY accountid) m
    ON m.accountid = a.accountid SET a.accountBalance = a.accountBalance - m.amt;
  UPDATE banks b JOIN (SELECT bankid, SUM(Dr - Cr) amt FROM vwtransactionlines WHERE transactionNumber = PTransactionNumber GROUP BY bankid) m
    ON m.bankid = b.bankid SET b.AccountBalance = b.AccountBalance - m.amt;
  DELETE FROM transactions WHERE transactionNumber = PTransactionNumber AND PTransactionNumber <> '';
END //
DELIMITER ;
