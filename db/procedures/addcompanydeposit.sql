DELIMITER //
-- A container deposit the company pays a shipping line or agent for a BL: listed (companydeposits, with its refund due
-- date) and posted to the books (rule in postTransaction) as 'CNTDEP-<depositpaymentid>': the container deposit item picked
-- is debited and the cash or bank item paid from credited. A deposit the consignee paid himself moves none of the
-- company's money and is only listed.
CREATE PROCEDURE addcompanydeposit(IN pdatepaid DATETIME, IN pamountpaid DECIMAL(16,2), IN puserid INT, IN pchequenumber VARCHAR(50), IN pvendortype CHAR(1), IN pvendorid INT, IN pbilloflading VARCHAR(100), IN phouseid INT, IN precipientid INT, IN pcurrencyid INT, IN pduration INT, IN pCrAccountID INT, IN pCrAccountItemID INT, IN pAccountName VARCHAR(150), IN pCrAccountType VARCHAR(50), IN pBankID INT, IN pConsignee TINYINT(1), IN pDrAccountID INT, IN pDrAccountItemID INT, IN pDrAccountType VARCHAR(50), IN pDrAccountName VARCHAR(150))
BEGIN
  DECLARE vid INT;
  INSERT INTO companydeposits (datepaid, amountpaid, userid, paymentmode, chequenumber, vendortype, vendorid, billoflading, houseid, recipientid,
    currencyid, duration, refundduedate, consigneepaid, CrAccountID, CrAccountItemID, AccountName, CrAccountType, BankID,
    DrAccountID, DrAccountItemID, DrAccountType, DrAccountName)
  VALUES (pdatepaid, pamountpaid, puserid, IF(IFNULL(pchequenumber, '') = '', 'Cash', 'Cheque'), IFNULL(pchequenumber, ''), IFNULL(pvendortype, 's'), IFNULL(pvendorid, 0),
    IFNULL(pbilloflading, ''), IFNULL(phouseid, 0), IFNULL(precipientid, 0), IFNULL(pcurrencyid, 0), IFNULL(pduration, 0), DATE_ADD(pdatepaid, INTERVAL IFNULL(pduration, 0) DAY),
    IFNULL(pConsignee, 0), IFNULL(pCrAccountID, 0), IFNULL(pCrAccountItemID, 0), IFNULL(pAccountName, ''), IFNULL(pCrAccountType, ''), IFNULL(pBankID, 0),
    IFNULL(pDrAccountID, 0), IFNULL(pDrAccountItemID, 0), IFNULL(pDrAccountType, ''), IFNULL(pDrAccountName, ''));
  SET vid = LAST_INSERT_ID();
  IF IFNULL(pConsignee, 0) = 0 THEN
    CALL postTransaction(CONCAT('CNTDEP-', vid), pamountpaid, pdatepaid, CONCAT('CONTAINER DEPOSIT ', IFNULL(pbilloflading, '')),
      pDrAccountID, pDrAccountItemID, 0, pCrAccountID, pCrAccountItemID, IFNULL(pBankID, 0), pcurrencyid, puserid, pchequenumber);
  END IF;
END //
DELIMITER ;
