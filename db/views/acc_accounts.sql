CREATE VIEW acc_accounts AS
SELECT * FROM accounts;
