DELIMITER //
-- Takes back what postTransaction wrote for source entry pNumber (its rows and their share of the stored balances):
-- the first step of an edit (then post again) and the whole of a delete. See postTransaction for the rule.
CREATE PROCEDURE unpostTransactions(IN pNumber VARCHAR(50))
BEGIN
  UPDATE accountitems ai JOIN (SELECT accountItemId, SUM(Dr - Cr) amt FROM vwtransactionlines WHERE EntryKey = pNumber GROUP BY accountItemId) m
    ON m.accountItemId = ai.accountItemId SET ai.accountItemBalance = ai.accountItemBalance - m.amt;
  UPDATE accounts a JOIN (SELECT accountid, SUM(Dr - Cr) amt FROM vwtransactionlines WHERE EntryKey = pNumber GROUP BY accountid) m
    ON m.accountid = a.accountid SET a.accountBalance = a.accountBalance - m.amt;
  UPDATE banks b JOIN (SELECT bankid, SUM(Dr - Cr) amt FROM vwtransactionlines WHERE EntryKey = pNumber GROUP BY bankid) m
    ON m.bankid = b.bankid SET b.AccountBalance = b.AccountBalance - m.amt;
  DELETE FROM transactions WHERE EntryKey = pNumber AND pNumber <> '';
END //
DELIMITER ;
