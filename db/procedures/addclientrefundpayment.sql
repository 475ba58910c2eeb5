DELIMITER //
CREATE PROCEDURE addclientrefundpayment(IN pdatepaid DATETIME, IN pamountpaid DECIMAL(16,2), IN ppaymentmode VARCHAR(50), IN pclientid INT, IN puserid INT,
  IN pchequenumber VARCHAR(50), IN pcredit DECIMAL(16,2), IN phouseid INT, IN pbankid INT, IN pCrAccountID INT, IN pCrAccountItemID INT, IN pAccountName VARCHAR(200),
  IN pCrAccountType VARCHAR(50), IN pCurrencyId INT)
BEGIN
  INSERT INTO clientrefundpayments (clientid, houseid, amountpaid, paymentmode, chequenumber, bankid, CrAccountID, CrAccountItemID, AccountName, CrAccountType, CurrencyId, userid, datepaid)
  VALUES (pclientid, phouseid, pamountpaid, IFNULL(ppaymentmode, ''), IFNULL(pchequenumber, ''), IFNULL(pbankid, 0), IFNULL(pCrAccountID, 0), IFNULL(pCrAccountItemID, 0),
    IFNULL(pAccountName, ''), IFNULL(pCrAccountType, ''), IFNULL(pCurrencyId, 0), puserid, pdatepaid);
  INSERT INTO clientcredits (clientid, houseid, credit) VALUES (pclientid, phouseid, -pamountpaid);
END //
DELIMITER ;
