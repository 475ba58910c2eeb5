DELIMITER //
-- Corrects the amount, date, description and receipt of one row of the books (Ledger Transactions, for transfers);
-- the balances it moved (postTransaction) move by the difference.
CREATE PROCEDURE Edittransaction(IN PtransactionID INT, IN PtransAmount DECIMAL(16,2), IN PtransDate DATETIME, IN PtransDescription VARCHAR(500),
  IN PtransNumber VARCHAR(50), IN PreceiptNumber VARCHAR(50))
BEGIN
  DECLARE diff DECIMAL(16,2) DEFAULT 0;
  SELECT PtransAmount - transAmount INTO diff FROM transactions WHERE transactionID = PtransactionID;
  UPDATE accountitems ai JOIN transactions t ON t.transactionID = PtransactionID SET ai.accountItemBalance = ai.accountItemBalance + IF(ai.accountItemId = t.DrAccountItemID, diff, -diff)
  WHERE ai.accountItemId IN (t.DrAccountItemID, t.CrAccountItemID) AND t.DrAccountItemID <> t.CrAccountItemID;
  UPDATE accounts a JOIN transactions t ON t.transactionID = PtransactionID SET a.accountBalance = a.accountBalance + IF(a.accountid = t.DrAccountID, diff, -diff)
  WHERE a.accountid IN (t.DrAccountID, t.CrAccountID) AND t.DrAccountID <> t.CrAccountID;
  UPDATE banks b JOIN transactions t ON t.transactionID = PtransactionID SET b.AccountBalance = b.AccountBalance + IF(b.bankid = t.DrBankID, diff, -diff)
  WHERE b.bankid IN (t.DrBankID, t.CrBankID) AND t.DrBankID <> t.CrBankID;
  UPDATE transactions SET transAmount = PtransAmount, transDate = PtransDate, transDescription = IFNULL(PtransDescription, transDescription),
    receiptNumber = IFNULL(PreceiptNumber, receiptNumber)
  WHERE transactionID = PtransactionID;
END //
DELIMITER ;
