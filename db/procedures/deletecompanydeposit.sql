DELIMITER //
CREATE PROCEDURE deletecompanydeposit(IN pdepositpaymentid INT)
BEGIN
  DECLARE oldamount DECIMAL(16,2);
  DECLARE oldcritem, oldcr, oldbank, olddritem, olddr INT;
  SELECT amountpaid, CrAccountItemID, CrAccountID, BankID, DrAccountItemID, DrAccountID INTO oldamount, oldcritem, oldcr, oldbank, olddritem, olddr
  FROM companydeposits WHERE depositpaymentid = pdepositpaymentid;
  UPDATE accountitems SET accountItemBalance = accountItemBalance + oldamount WHERE accountItemId = oldcritem;
  UPDATE accounts SET accountBalance = accountBalance + oldamount WHERE accountid = oldcr;
  UPDATE banks SET AccountBalance = AccountBalance + oldamount WHERE bankid = oldbank;
  UPDATE accountitems SET accountItemBalance = accountItemBalance - oldamount WHERE accountItemId = olddritem;
  UPDATE accounts SET accountBalance = accountBalance - oldamount WHERE accountid = olddr;
  DELETE FROM companydeposits WHERE depositpaymentid = pdepositpaymentid;
END //
DELIMITER ;
