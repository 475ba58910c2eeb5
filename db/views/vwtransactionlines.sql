CREATE VIEW vwtransactionlines AS
SELECT t.transactionID, t.transDate, t.DrAccountID accountid, t.DrAccountItemID accountItemId, t.transAmount Dr, 0 Cr, t.DrBankID bankid, t.CurrencyId, t.transactionNumber, t.EntryKey, t.transDescription FROM transactions t
UNION ALL
SELECT t.transactionID, t.transDate, t.CrAccountID accountid, t.CrAccountItemID accountItemId, 0 Dr, t.transAmount Cr, t.CrBankID bankid, t.CurrencyId, t.transactionNumber, t.EntryKey, t.transDescription FROM transactions t;
