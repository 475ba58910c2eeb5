DELIMITER //
-- A payment to the shipping line of one freight's line share, posted as FRPAY-<id> (postTransaction): the Freight Liability
-- (which the receipts credited) debited, the freight cash or bank account it is paid from credited; from a Freight Local
-- Assets account (local money) at the default freight currency's rate, as the screen shows it.
CREATE PROCEDURE addLinefreightpayment(IN pamountpaid DECIMAL(16,2), IN pdatepaid DATETIME, IN pamountdue DECIMAL(16,2), IN ppaymentmode VARCHAR(50), IN puserid INT, IN pFreightID INT,
  IN pchequeNumber VARCHAR(50), IN pBank VARCHAR(150), IN pbankID INT, IN pCurrencyid INT, IN pCrAccountID INT, IN pCrAccountItemID INT, IN pCrAccountType VARCHAR(50),
  IN pAccountName VARCHAR(200), IN pCurrency VARCHAR(10), OUT payid INT)
BEGIN
  DECLARE vDesc VARCHAR(500);
  INSERT INTO freightpayments (freightid, PaymentType, amountpaid, amountdue, datepaid, paymentmode, chequeNumber, Bank, bankid, CurrencyID, CrAccountID, CrAccountItemID,
    AccountName, userid)
  VALUES (pFreightID, 'LINE', pamountpaid, pamountdue, pdatepaid, IFNULL(ppaymentmode, ''), IFNULL(pchequeNumber, ''), IFNULL(pBank, ''), IFNULL(pbankID, 0), pCurrencyid,
    pCrAccountID, pCrAccountItemID, IFNULL(pAccountName, ''), puserid);
  SET payid = LAST_INSERT_ID();
  SELECT CONCAT('Line freight paid ', om.BillOfLading) INTO vDesc
  FROM freights f JOIN norrarix n ON n.norrarixid = f.houseID JOIN oceanmasters om ON om.oceanmasterid = n.oceanmasterid WHERE f.freightid = pFreightID;
  CALL postTransaction(CONCAT('FRPAY-', payid), ROUND(pamountpaid * IF(pCrAccountType = 'Freight Local Assets',
    (SELECT IFNULL(MAX(fc.exchangerate), 1) FROM freightsetup fs JOIN freightcurrencies fc ON fc.freightcurrencyid = fs.CurrencyID WHERE fs.DefaultCurrency = 1), 1), 2), pdatepaid, vDesc,
    (SELECT accountid FROM accounts WHERE subaccountType = 'Freight' AND accountName = 'Freight Liability' ORDER BY accountid LIMIT 1), 0, 0, pCrAccountID, pCrAccountItemID, IFNULL(pbankID, 0), pCurrencyid, puserid, '');
END //
DELIMITER ;
