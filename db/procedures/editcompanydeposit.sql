DELIMITER //
CREATE PROCEDURE editcompanydeposit(IN pdepositpaymentid INT, IN pdatepaid DATETIME, IN pamountpaid DECIMAL(16,2), IN puserid INT, IN pchequenumber VARCHAR(50), IN pvendortype CHAR(1), IN pvendorid INT, IN pbilloflading VARCHAR(100), IN pduration INT, IN pCrAccountID INT, IN pCrAccountItemID INT, IN pAccountName VARCHAR(150), IN pCrAccountType VARCHAR(50), IN pBankID INT, IN pConsignee TINYINT(1))
BEGIN
  DECLARE oldamount DECIMAL(16,2);
  DECLARE oldcritem, oldcr, oldbank, olddritem, olddr INT;
  SELECT amountpaid, CrAccountItemID, CrAccountID, BankID, DrAccountItemID, DrAccountID INTO oldamount, oldcritem, oldcr, oldbank, olddritem, olddr
  FROM companydeposits WHERE depositpaymentid = pdepositpaymentid;
  UPDATE accountitems SET accountItemBalance = accountItemBalance + oldamount WHERE accountItemId = oldcritem;
  UPDATE accounts SET accountBalance = accountBalance + oldamount WHERE accountid = oldcr;
  UPDATE banks SET AccountBalance = AccountBalance + oldamount WHERE bankid = oldbank;
  UPDATE accountitems SET accountItemBalance = accountItemBalance - oldamount + pamountpaid WHERE accountItemId = olddritem;
  UPDATE accounts SET accountBalance = accountBalance - oldamount + pamountpaid WHERE accountid = olddr;
  UPDATE companydeposits SET datepaid = pdatepaid, amountpaid = pamountpaid, userid = puserid, paymentmode = IF(pchequenumber = '', 'Cash', 'Cheque'),
    chequenumber = pchequenumber, vendortype = pvendortype, vendorid = pvendorid, billoflading = pbilloflading, duration = pduration,
    refundduedate = DATE_ADD(pdatepaid, INTERVAL pduration DAY), CrAccountID = pCrAccountID, CrAccountItemID = pCrAccountItemID,
    AccountName = pAccountName, CrAccountType = pCrAccountType, BankID = pBankID, consigneepaid = pConsignee
  WHERE depositpaymentid = pdepositpaymentid;
  UPDATE accountitems SET accountItemBalance = accountItemBalance - pamountpaid WHERE accountItemId = pCrAccountItemID;
  UPDATE accounts SET accountBalance = accountBalance - pamountpaid WHERE accountid = pCrAccountID;
  UPDATE banks SET AccountBalance = AccountBalance - pamountpaid WHERE bankid = pBankID;
END //
DELIMITER ;
