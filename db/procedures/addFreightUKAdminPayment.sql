DELIMITER //
-- Fee Transfer: the admin / commission fees of a fee invoice moved out of the freight account (credited) into the office
-- account (debited); both sides go to transactions (postTransaction, FRPAY-<id>).
CREATE PROCEDURE addFreightUKAdminPayment(IN pamountpaid DECIMAL(16,2), IN pdate DATETIME, IN pamountdue DECIMAL(16,2), IN ppaymentmode VARCHAR(50), IN puserid INT, IN pinvoiceid INT,
  IN pchequeNumber VARCHAR(50), IN pBank VARCHAR(150), IN pCurrencyid INT, IN pDrbankID INT, IN pDrAccountID INT, IN pDrAccountItemID INT, IN pDrAccountType VARCHAR(50),
  IN pDrAccountName VARCHAR(200), IN pCrbankID INT, IN pCrAccountID INT, IN pCrAccountItemID INT, IN pCrAccountType VARCHAR(50), IN pCrAccountName VARCHAR(200),
  IN pCurrency VARCHAR(10), OUT payid INT)
BEGIN
  INSERT INTO freightpayments (invoiceid, PaymentType, amountpaid, amountdue, datepaid, paymentmode, chequeNumber, Bank, bankid, CurrencyID, DrAccountID, DrAccountItemID,
    CrAccountID, CrAccountItemID, AccountName, Description, userid)
  VALUES (pinvoiceid, 'FEE', pamountpaid, pamountdue, pdate, IFNULL(ppaymentmode, ''), IFNULL(pchequeNumber, ''), IFNULL(pBank, ''), IFNULL(pDrbankID, 0), pCurrencyid,
    pDrAccountID, pDrAccountItemID, pCrAccountID, pCrAccountItemID, IFNULL(pCrAccountName, ''), 'Admin / commission fee transfer', puserid);
  SET payid = LAST_INSERT_ID();
  UPDATE freightinvoices SET totalamountpaid = totalamountpaid + pamountpaid, invoicestatus = IF(totalamountpaid >= invoiceamount, 'PAID', 'PART PAID')
  WHERE freightinvoiceid = pinvoiceid;
  CALL postTransaction(CONCAT('FRPAY-', payid), pamountpaid, pdate, 'Admin / commission fee transfer', pDrAccountID, pDrAccountItemID, IFNULL(pDrbankID, 0),
    pCrAccountID, pCrAccountItemID, IFNULL(pCrbankID, 0), pCurrencyid, puserid, '');
END //
DELIMITER ;
