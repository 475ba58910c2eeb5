CREATE VIEW acc_accountitems AS
SELECT * FROM accountitems;
