DELIMITER //
-- The client's payment of the processing (admin) fee of one freight; unless paid at origin (no account) it is posted as
-- FRFEE-<processID> (postTransaction): the freight cash or bank account it went into debited, the Freight Liability credited
-- (the fee is held in the freight money for the office until Fee Transfer moves it).
CREATE PROCEDURE addFreightprocessingclientpayment(IN pamountpaid DECIMAL(16,2), IN pdatepaid DATE, IN pPlacePaid VARCHAR(20), IN pFreightID INT, IN puserid INT,
  IN ppaymentmode VARCHAR(20), IN pchequeNumber VARCHAR(50), IN pBank VARCHAR(150), IN pBankID INT, IN pDrAccountID INT, IN pDrAccountItemID INT,
  IN pDrAccountType VARCHAR(50), IN pAccountName VARCHAR(200), IN pCurrencyID INT)
BEGIN
  INSERT INTO freightprocessingpayments (freightid, amountpaid, datepaid, PlacePaid, paymentmode, chequeNumber, Bank, bankid, DrAccountID, DrAccountItemID,
    DrAccountType, AccountName, CurrencyID, userid)
  VALUES (pFreightID, pamountpaid, pdatepaid, IFNULL(pPlacePaid, ''), IFNULL(ppaymentmode, ''), IFNULL(pchequeNumber, ''), IFNULL(pBank, ''), pBankID, pDrAccountID,
    pDrAccountItemID, IFNULL(pDrAccountType, ''), IFNULL(pAccountName, ''), pCurrencyID, puserid);
  IF IFNULL(pDrAccountID, 0) <> 0 OR IFNULL(pDrAccountItemID, 0) <> 0 THEN
    CALL postTransaction(CONCAT('FRFEE-', LAST_INSERT_ID()), pamountpaid, pdatepaid, 'Freight admin fee received', pDrAccountID, pDrAccountItemID, IFNULL(pBankID, 0),
      (SELECT accountid FROM accounts WHERE subaccountType = 'Freight' AND accountName = 'Freight Liability' ORDER BY accountid LIMIT 1), 0, 0,
      pCurrencyID, puserid, '');
  END IF;
END //
DELIMITER ;
