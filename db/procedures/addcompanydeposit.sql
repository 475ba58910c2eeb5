DELIMITER //
CREATE PROCEDURE addcompanydeposit(IN pdatepaid DATETIME, IN pamountpaid DECIMAL(16,2), IN puserid INT, IN pchequenumber VARCHAR(50), IN pvendortype CHAR(1), IN pvendorid INT, IN pbilloflading VARCHAR(100), IN phouseid INT, IN precipientid INT, IN pcurrencyid INT, IN pduration INT, IN pCrAccountID INT, IN pCrAccountItemID INT, IN pAccountName VARCHAR(150), IN pCrAccountType VARCHAR(50), IN pBankID INT, IN pConsignee TINYINT(1), IN pDrAccountID INT, IN pDrAccountItemID INT, IN pDrAccountType VARCHAR(50), IN pDrAccountName VARCHAR(150))
BEGIN
  INSERT INTO companydeposits (datepaid, amountpaid, userid, paymentmode, chequenumber, vendortype, vendorid, billoflading, houseid, recipientid,
    currencyid, duration, refundduedate, consigneepaid, CrAccountID, CrAccountItemID, AccountName, CrAccountType, BankID,
    DrAccountID, DrAccountItemID, DrAccountType, DrAccountName)
  VALUES (pdatepaid, pamountpaid, puserid, IF(pchequenumber = '', 'Cash', 'Cheque'), pchequenumber, pvendortype, pvendorid, pbilloflading, phouseid, precipientid,
    pcurrencyid, pduration, DATE_ADD(pdatepaid, INTERVAL pduration DAY), pConsignee, pCrAccountID, pCrAccountItemID, pAccountName, pCrAccountType, pBankID,
    pDrAccountID, pDrAccountItemID, pDrAccountType, pDrAccountName);
  UPDATE accountitems SET accountItemBalance = accountItemBalance - pamountpaid WHERE accountItemId = pCrAccountItemID;
  UPDATE accounts SET accountBalance = accountBalance - pamountpaid WHERE accountid = pCrAccountID;
  UPDATE banks SET AccountBalance = AccountBalance - pamountpaid WHERE bankid = pBankID;
  UPDATE accountitems SET accountItemBalance = accountItemBalance + pamountpaid WHERE accountItemId = pDrAccountItemID;
  UPDATE accounts SET accountBalance = accountBalance + pamountpaid WHERE accountid = pDrAccountID;
END //
DELIMITER ;
