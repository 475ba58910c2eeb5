DELIMITER //
-- Receive Payments, Reverse Withholding Tax: the invoice's withholding tax no longer counts as paid, and its entry in the
-- books (WHT-<invoiceid>, see applyInvoiceWithHoldingTax) is taken back.
CREATE PROCEDURE ReverseInvoiceWithHoldingTax(IN pinvoiceid INT, IN pClientID INT, IN pUserID INT)
BEGIN
  UPDATE clientinvoices SET totalamountpaid = totalamountpaid - WHT, WHT = 0 WHERE clientinvoiceid = pinvoiceid;
  CALL unpostTransactions(CONCAT('WHT-', pinvoiceid));
END //
DELIMITER ;
