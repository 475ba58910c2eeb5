DELIMITER //
CREATE PROCEDURE addmemo(IN pmemodate DATE, IN pFromStaffid INT, IN puserid INT, IN pSubject VARCHAR(255), IN pMemoTypeID INT,
  IN pRequestApproval TINYINT, IN pMemoContent TEXT, IN pAmount DECIMAL(16,2), IN pBankID INT, IN pPayee VARCHAR(150),
  IN pCashRequest TINYINT, IN pChequeNo VARCHAR(50), IN pCurrencyID INT, OUT pmemoid INT)
BEGIN
  INSERT INTO memos (memodate, FromStaffID, userid, Subject, MemoTypeID, RequestApproval, MemoContent, Amount, BankID, Payee, CashRequest, ChequeNo, CurrencyID)
  VALUES (pmemodate, pFromStaffid, puserid, pSubject, pMemoTypeID, pRequestApproval, pMemoContent, pAmount, pBankID, pPayee, pCashRequest, pChequeNo, pCurrencyID);
  SET pmemoid = LAST_INSERT_ID();
END //
DELIMITER ;
