DELIMITER //
-- A payment to the principals against what is owed to them (freightPrincipalsummary), posted as FRPAY-<id>
-- (postTransaction): the Freight Liability (which the receipts credited) debited, the freight cash or bank account it is
-- paid from credited; from a Freight Local Assets account (local money) at the default freight currency's rate, as the
-- screen shows it.
CREATE PROCEDURE addPrincipalfreightpayment(IN pamountpaid DECIMAL(16,2), IN pdatepaid DATETIME, IN pamountdue DECIMAL(16,2), IN ppaymentmode VARCHAR(50), IN puserid INT, IN pBankID INT,
  IN pCurrencyid INT, IN pCrAccountID INT, IN pCrAccountItemID INT, IN pCrAccountType VARCHAR(50), IN pAccountName VARCHAR(200), IN pCurrency VARCHAR(10))
BEGIN
  DECLARE payid INT;
  INSERT INTO freightpayments (PaymentType, amountpaid, amountdue, datepaid, paymentmode, bankid, CurrencyID, CrAccountID, CrAccountItemID, AccountName, userid)
  VALUES ('PRINCIPAL', pamountpaid, pamountdue, pdatepaid, IFNULL(ppaymentmode, ''), IFNULL(pBankID, 0), pCurrencyid, pCrAccountID, pCrAccountItemID, IFNULL(pAccountName, ''), puserid);
  SET payid = LAST_INSERT_ID();
  CALL postTransaction(CONCAT('FRPAY-', payid), ROUND(pamountpaid * IF(pCrAccountType = 'Freight Local Assets',
    (SELECT IFNULL(MAX(fc.exchangerate), 1) FROM freightsetup fs JOIN freightcurrencies fc ON fc.freightcurrencyid = fs.CurrencyID WHERE fs.DefaultCurrency = 1), 1), 2), pdatepaid,
    'Freight paid to principal', (SELECT accountid FROM accounts WHERE subaccountType = 'Freight' AND accountName = 'Freight Liability' ORDER BY accountid LIMIT 1), 0, 0,
    pCrAccountID, pCrAccountItemID, IFNULL(pBankID, 0), pCurrencyid, puserid, '');
END //
DELIMITER ;
