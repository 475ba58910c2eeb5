DELIMITER //
-- Changes a container deposit; its entry in the books moves with it (rule in addcompanydeposit): taken back and posted
-- again with the deposit item it was paid into.
CREATE PROCEDURE editcompanydeposit(IN pdepositpaymentid INT, IN pdatepaid DATETIME, IN pamountpaid DECIMAL(16,2), IN puserid INT, IN pchequenumber VARCHAR(50), IN pvendortype CHAR(1), IN pvendorid INT, IN pbilloflading VARCHAR(100), IN pduration INT, IN pCrAccountID INT, IN pCrAccountItemID INT, IN pAccountName VARCHAR(150), IN pCrAccountType VARCHAR(50), IN pBankID INT, IN pConsignee TINYINT(1))
BEGIN
  UPDATE companydeposits SET datepaid = pdatepaid, amountpaid = pamountpaid, userid = puserid, paymentmode = IF(IFNULL(pchequenumber, '') = '', 'Cash', 'Cheque'),
    chequenumber = IFNULL(pchequenumber, ''), vendortype = IFNULL(pvendortype, 's'), vendorid = IFNULL(pvendorid, 0), billoflading = IFNULL(pbilloflading, ''),
    duration = IFNULL(pduration, 0), refundduedate = DATE_ADD(pdatepaid, INTERVAL IFNULL(pduration, 0) DAY), CrAccountID = IFNULL(pCrAccountID, 0),
    CrAccountItemID = IFNULL(pCrAccountItemID, 0), AccountName = IFNULL(pAccountName, ''), CrAccountType = IFNULL(pCrAccountType, ''), BankID = IFNULL(pBankID, 0),
    consigneepaid = IFNULL(pConsignee, 0)
  WHERE depositpaymentid = pdepositpaymentid;
  CALL unpostTransactions(CONCAT('CNTDEP-', pdepositpaymentid));
  IF IFNULL(pConsignee, 0) = 0 THEN
    CALL postTransaction(CONCAT('CNTDEP-', pdepositpaymentid), pamountpaid, pdatepaid, CONCAT('CONTAINER DEPOSIT ', IFNULL(pbilloflading, '')),
      (SELECT DrAccountID FROM companydeposits WHERE depositpaymentid = pdepositpaymentid), (SELECT DrAccountItemID FROM companydeposits WHERE depositpaymentid = pdepositpaymentid), 0,
      pCrAccountID, pCrAccountItemID, IFNULL(pBankID, 0), (SELECT currencyid FROM companydeposits WHERE depositpaymentid = pdepositpaymentid), puserid, pchequenumber);
  END IF;
END //
DELIMITER ;
