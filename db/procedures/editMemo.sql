DELIMITER //
CREATE PROCEDURE editMemo(IN pmemoid INT, IN pSubject VARCHAR(255), IN pMemoTypeID INT, IN pRequestApproval TINYINT, IN pMemoContent TEXT,
  IN pAmount DECIMAL(16,2), IN pmemodate DATE, IN pBankID INT, IN pPayee VARCHAR(150), IN pCashRequest TINYINT, IN pChequeNo VARCHAR(50), IN pCurrencyID INT)
BEGIN
  UPDATE memos SET Subject = pSubject, MemoTypeID = pMemoTypeID, RequestApproval = pRequestApproval, MemoContent = pMemoContent,
    Amount = pAmount, memodate = pmemodate, BankID = pBankID, Payee = pPayee, CashRequest = pCashRequest, ChequeNo = pChequeNo, CurrencyID = pCurrencyID
  WHERE memoid = pmemoid;
END //
DELIMITER ;
