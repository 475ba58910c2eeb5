DELIMITER //
-- HOW AN ENTRY REACHES `transactions` (the ledger behind vwtransactionlines, read by the ledger, bank, account and
-- financial reports). Every save that moves money (bill, bill payment, expense, cheque, petty cash, deposit,
-- transfer, asset, depreciation, invoice, receipt, salary...) CALLs this once per movement:
--   * debit side  (pDrAccountItemID) = the account item that receives value: the expense or asset bought, the bank or
--     cash paid into, the receivable raised, the payable settled;
--   * credit side (pCrAccountItemID) = the item that gives it: the bank, cash or petty cash paid from, the payable
--     raised by a bill, the income earned by an invoice;
--   * pAmount > 0, in the entry's currency (pCurrencyId); pDate the entry's date;
--   * pNumber = '<DOC>-<id>' of the source row (BILL-7, BILLPAY-3, EXP-2, PETTY-4, DEP-1, FA-2, DEPR-1, INV-12,
--     RCPT-5...), kept in transactions.EntryKey: an edit CALLs unpostTransactions(pNumber) and posts again, a delete
--     only unposts. An entry that is its own record (a bank transfer, a journal) posts with '' and then sets its
--     EntryKey from its transactionID (BANKTRANS-<transactionID>...). transactionNumber is each row's own number
--     (its transactionID), the number the Ledger Transactions screen groups, edits and deletes by;
--   * pDrBankID / pCrBankID = the bank (banks.bankid) of a side that is a bank account, else 0.
-- An item id of 0 with an account id posts to the whole account. The row's account ids, names and types come from
-- the items/accounts, and the stored balances move with it (debit adds, credit subtracts, for every account type):
-- accountitems.accountItemBalance, accounts.accountBalance and banks.AccountBalance. Nothing else writes them, so
-- the reports (sums over transactions) and the balances shown on the screens always agree.
CREATE PROCEDURE postTransaction(IN pNumber VARCHAR(50), IN pAmount DECIMAL(16,2), IN pDate DATETIME, IN pDescription VARCHAR(500),
  IN pDrAccountID INT, IN pDrAccountItemID INT, IN pDrBankID INT, IN pCrAccountID INT, IN pCrAccountItemID INT, IN pCrBankID INT,
  IN pCurrencyId INT, IN pUserID INT, IN pVoucherNo VARCHAR(50))
BEGIN
  DECLARE drAcc, crAcc INT DEFAULT 0;
  DECLARE drName, crName VARCHAR(150) DEFAULT '';
  DECLARE drType, crType VARCHAR(50) DEFAULT '';
  IF IFNULL(pAmount, 0) <> 0 THEN
    SET drAcc = IFNULL(pDrAccountID, 0), crAcc = IFNULL(pCrAccountID, 0);
    SELECT ai.accountid, ai.accountItemName INTO drAcc, drName FROM accountitems ai WHERE ai.accountItemId = pDrAccountItemID;
    SELECT ai.accountid, ai.accountItemName INTO crAcc, crName FROM accountitems ai WHERE ai.accountItemId = pCrAccountItemID;
    SELECT a.accountType, IF(drName = '', a.accountName, drName) INTO drType, drName FROM accounts a WHERE a.accountid = drAcc;
    SELECT a.accountType, IF(crName = '', a.accountName, crName) INTO crType, crName FROM accounts a WHERE a.accountid = crAcc;
    INSERT INTO transactions (EntryKey, transAmount, transDate, transDescription, DrAccountID, DrAccountItemID, DrAccountName, DrAccountType,
      CrAccountID, CrAccountItemID, CrAccountName, CrAccountType, VourcherNo, bankID, DrBankID, CrBankID, CurrencyId, userid)
    VALUES (IFNULL(pNumber, ''), pAmount, IFNULL(pDate, NOW()), IFNULL(pDescription, ''), drAcc, IFNULL(pDrAccountItemID, 0), drName, drType,
      crAcc, IFNULL(pCrAccountItemID, 0), crName, crType, IFNULL(pVoucherNo, ''), IF(IFNULL(pDrBankID, 0) <> 0, pDrBankID, IFNULL(pCrBankID, 0)),
      IFNULL(pDrBankID, 0), IFNULL(pCrBankID, 0), IFNULL(pCurrencyId, 0), IFNULL(pUserID, 0));
    UPDATE transactions SET transactionNumber = transactionID WHERE transactionID = LAST_INSERT_ID();
    UPDATE accountitems SET accountItemBalance = accountItemBalance + pAmount WHERE accountItemId = pDrAccountItemID;
    UPDATE accountitems SET accountItemBalance = accountItemBalance - pAmount WHERE accountItemId = pCrAccountItemID;
    UPDATE accounts SET accountBalance = accountBalance + pAmount WHERE accountid = drAcc;
    UPDATE accounts SET accountBalance = accountBalance - pAmount WHERE accountid = crAcc;
    UPDATE banks SET AccountBalance = AccountBalance + pAmount WHERE bankid = pDrBankID;
    UPDATE banks SET AccountBalance = AccountBalance - pAmount WHERE bankid = pCrBankID;
  END IF;
END //
DELIMITER ;
