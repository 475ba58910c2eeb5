DELIMITER //
-- Use Freight: office spending paid out of freight money; the expense account is debited and the freight cash or bank
-- account credited in transactions (postTransaction, FRPAY-<id>).
CREATE PROCEDURE addFreightExpensePayment(IN pamountpaid DECIMAL(16,2), IN pdatepaid DATETIME, IN ppaymentmode VARCHAR(50), IN ppaymentuserid INT, IN pDescription VARCHAR(500), IN pchequeNo VARCHAR(50),
  IN pbankID INT, IN pCurrencyid INT, IN pDrAccountID INT, IN pDrAccountItemID INT, IN pDrAccountType VARCHAR(50), IN pDrAccountName VARCHAR(200), IN pCrAccountID INT,
  IN pCrAccountItemID INT, IN pCrAccountType VARCHAR(50), IN pCrAccountName VARCHAR(200), IN pCurrency VARCHAR(10))
BEGIN
  DECLARE payid INT;
  INSERT INTO freightpayments (PaymentType, amountpaid, datepaid, paymentmode, chequeNumber, bankid, CurrencyID, DrAccountID, DrAccountItemID, CrAccountID, CrAccountItemID,
    AccountName, Description, userid)
  VALUES ('EXPENSE', pamountpaid, pdatepaid, IFNULL(ppaymentmode, ''), IFNULL(pchequeNo, ''), IFNULL(pbankID, 0), pCurrencyid, pDrAccountID, pDrAccountItemID, pCrAccountID,
    pCrAccountItemID, IFNULL(pDrAccountName, ''), IFNULL(pDescription, ''), ppaymentuserid);
  SET payid = LAST_INSERT_ID();
  CALL postTransaction(CONCAT('FRPAY-', payid), pamountpaid, pdatepaid, pDescription, pDrAccountID, pDrAccountItemID, 0, pCrAccountID, pCrAccountItemID, IFNULL(pbankID, 0),
    pCurrencyid, ppaymentuserid, '');
END //
DELIMITER ;
