DELIMITER //
-- Pay Bills > Apply Withholding Tax: the tax withheld from a vendor's bill is paid for the vendor, so it settles that
-- much of the bill (billtotalpaid, and so the balance every bill list reads) and is kept on the bill (WithholdingTax).
-- It reaches the books as BILLWHT-<billid> (rule in postTransaction): the payable picked debited (the bill's own
-- payable where none is picked), the withholding tax account picked credited.
CREATE PROCEDURE applyBillWithHoldingTax(IN pBillid INT, IN pVendorId INT, IN pUserID INT, IN pDate DATETIME, IN pWHTAmount DECIMAL(16,2),
  IN pDrAccountID INT, IN pDrAccountItemID INT, IN pDrAccountType VARCHAR(50), IN pDrAccountName VARCHAR(200), IN pCrAccountIDWHT INT,
  IN pCrAccountItemIDWHT INT, IN pCrAccountTypeWHT VARCHAR(50), IN pCrAccountNameWHT VARCHAR(200), IN pExchangeRate DECIMAL(16,6), IN pCurrencyId INT)
BEGIN
  DECLARE drAcc, drItem INT DEFAULT 0;
  DECLARE descr VARCHAR(500) DEFAULT '';
  SELECT IF(IFNULL(pDrAccountID, 0) = 0 AND IFNULL(pDrAccountItemID, 0) = 0, CrAccountID, pDrAccountID),
    IF(IFNULL(pDrAccountID, 0) = 0 AND IFNULL(pDrAccountItemID, 0) = 0, CrAccountItemID, pDrAccountItemID),
    CONCAT('WITHHOLDING TAX BILL ', b.billinvoicenumber, ' ', IFNULL(sa.shippingagentname, ''))
  INTO drAcc, drItem, descr
  FROM bills b LEFT JOIN shippingagents sa ON sa.shippingagentid = b.vendorid WHERE b.billid = pBillid;
  UPDATE bills SET WithholdingTax = WithholdingTax + pWHTAmount, billtotalpaid = billtotalpaid + pWHTAmount WHERE billid = pBillid;
  CALL postTransaction(CONCAT('BILLWHT-', pBillid), pWHTAmount, pDate, descr, drAcc, drItem, 0, pCrAccountIDWHT, pCrAccountItemIDWHT, 0,
    pCurrencyId, pUserID, '');
END //
DELIMITER ;
