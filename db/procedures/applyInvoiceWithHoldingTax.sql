DELIMITER //
-- Receive Payments, Apply Withholding Tax: the tax the client withheld on an invoice counts as paid on it (kept in WHT)
-- and reaches the books as WHT-<invoiceid>: the withholding tax account debited, the receivable credited
-- (postTransaction). (creditnote.ApplyWHT passes no withholding account or rate; that set cannot be served.)
CREATE PROCEDURE applyInvoiceWithHoldingTax(IN pinvoiceid INT, IN pClientID INT, IN pUserID INT, IN pDate DATETIME, IN pWHTAmount DECIMAL(16,2),
  IN pCrAccountID INT, IN pCrAccountItemID INT, IN pCrAccountType VARCHAR(50), IN pCrAccountName VARCHAR(200), IN pDrAccountIDWHT INT, IN pDrAccountItemIDWHT INT,
  IN pDrAccountTypeWHT VARCHAR(50), IN pDrAccountNameWHT VARCHAR(200), IN pExchangeRate DECIMAL(16,6), IN pCurrencyId INT)
BEGIN
  UPDATE clientinvoices SET WHT = WHT + IFNULL(pWHTAmount, 0), totalamountpaid = totalamountpaid + IFNULL(pWHTAmount, 0) WHERE clientinvoiceid = pinvoiceid;
  CALL postTransaction(CONCAT('WHT-', pinvoiceid), pWHTAmount, pDate,
    CONCAT('WITHHOLDING TAX ', IFNULL((SELECT invoicenumber FROM clientinvoices WHERE clientinvoiceid = pinvoiceid), '')),
    pDrAccountIDWHT, pDrAccountItemIDWHT, 0, pCrAccountID, pCrAccountItemID, 0, pCurrencyId, pUserID, '');
END //
DELIMITER ;
