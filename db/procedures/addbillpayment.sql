DELIMITER //
CREATE PROCEDURE addbillpayment(IN pbillamountpaid DECIMAL(16,2), IN pbillid INT, IN pChequeNo VARCHAR(50), IN puserid INT, IN pbankid INT, IN pDatePaid DATETIME,
  IN pCrAccountID INT, IN pCrAccountItemID INT, IN pCrAccountType VARCHAR(50), IN pCrAccountName VARCHAR(200), IN pCurrencyId INT, IN pExchangeRate DECIMAL(16,6))
BEGIN
  INSERT INTO billpayments (billid, amountpaid, ChequeNo, bankid, DatePaid, CrAccountID, CrAccountItemID, CrAccountType, CrAccountName, CurrencyId, ExchangeRate, userid)
  VALUES (pbillid, pbillamountpaid, IFNULL(pChequeNo, ''), IFNULL(pbankid, 0), pDatePaid, IFNULL(pCrAccountID, 0), IFNULL(pCrAccountItemID, 0), IFNULL(pCrAccountType, ''),
    IFNULL(pCrAccountName, ''), IFNULL(pCurrencyId, 0), IFNULL(pExchangeRate, 1), puserid);
  -- The payment reaches the books (rule in postTransaction): the bill's payable is debited, the paying item (and its
  -- bank) credited.
  CALL postTransaction(CONCAT('BILLPAY-', LAST_INSERT_ID()), pbillamountpaid, pDatePaid,
    CONCAT('BILL PAYMENT ', (SELECT CONCAT(b.billinvoicenumber, ' ', IFNULL(sa.shippingagentname, '')) FROM bills b LEFT JOIN shippingagents sa ON sa.shippingagentid = b.vendorid WHERE b.billid = pbillid),
      IF(IFNULL(pChequeNo, '') = '', '', CONCAT(' CHQ ', pChequeNo))),
    (SELECT CrAccountID FROM bills WHERE billid = pbillid), (SELECT CrAccountItemID FROM bills WHERE billid = pbillid), 0,
    pCrAccountID, pCrAccountItemID, IFNULL(pbankid, 0), pCurrencyId, puserid, pChequeNo);
  UPDATE bills SET billtotalpaid = billtotalpaid + pbillamountpaid WHERE billid = pbillid;
END //
DELIMITER ;
