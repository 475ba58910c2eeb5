DELIMITER //
-- Refund Payment of a container deposit (Company Refunds): the deposit is marked refunded with the amount and cheque, and,
-- unless the consignee paid the deposit himself, the refund reaches the books (rule in postTransaction) as
-- 'CNTREF-<depositpaymentid>': the cash or bank item it comes back into is debited, the container deposit item the
-- deposit was posted to (addcompanydeposit) credited, in the deposit's currency.
CREATE PROCEDURE addcompanyrefundpayment(IN pdatepaid DATETIME, IN pamountpaid DECIMAL(16,2), IN ppaymentmode VARCHAR(50), IN pdepositid INT, IN puserid INT,
  IN pchequenumber VARCHAR(50), IN pvendortype CHAR(1), IN pvendorid INT, IN pCashSave VARCHAR(50), IN pDrAccountID INT, IN pDrAccountItemID INT,
  IN pAccountName VARCHAR(150), IN pDrAccountType VARCHAR(50), IN pBankID INT, IN pConsignee TINYINT(1))
BEGIN
  DECLARE vCrAcc, vCrItem, vCur INT DEFAULT 0;
  DECLARE vBL VARCHAR(100) DEFAULT '';
  SELECT DrAccountID, DrAccountItemID, currencyid, billoflading INTO vCrAcc, vCrItem, vCur, vBL FROM companydeposits WHERE depositpaymentid = pdepositid;
  UPDATE companydeposits SET refunded = 1, refundamount = pamountpaid, refundchequenumber = IFNULL(pchequenumber, '') WHERE depositpaymentid = pdepositid;
  IF IFNULL(pConsignee, 0) = 0 THEN
    CALL postTransaction(CONCAT('CNTREF-', pdepositid), pamountpaid, pdatepaid, CONCAT('CONTAINER DEPOSIT REFUND ', vBL),
      pDrAccountID, pDrAccountItemID, IFNULL(pBankID, 0), vCrAcc, vCrItem, 0, vCur, puserid, pchequenumber);
  END IF;
END //
DELIMITER ;
