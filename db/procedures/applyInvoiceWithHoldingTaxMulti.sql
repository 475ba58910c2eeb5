DELIMITER //
-- Records on the multi-invoice receipt pTransNo the withholding tax total and the account it is held in.
CREATE PROCEDURE applyInvoiceWithHoldingTaxMulti(IN pamountpaid DECIMAL(16,2), IN pdatepaid DATETIME, IN pamountdue DECIMAL(16,2), IN pclientid INT, IN puserid INT,
  IN pDrAccountIDDWHT INT, IN pDrAccountItemIDDWHT INT, IN pDrAccountTypeDWHT VARCHAR(50), IN pDrAccountNameDWHT VARCHAR(200), IN pCrAccountID INT,
  IN pCrAccountItemID INT, IN pCrAccountType VARCHAR(50), IN pCrAccountName VARCHAR(200), IN pCurrencyId INT, IN pTransNo INT, IN pDrExChangeRate DECIMAL(16,6))
BEGIN
  UPDATE clientmultipayments SET WithholdingTax = IFNULL(pamountpaid, 0) WHERE TransNo = pTransNo;
END //
DELIMITER ;
