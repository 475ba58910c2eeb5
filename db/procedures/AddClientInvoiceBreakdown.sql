DELIMITER //
-- A breakdown row of an invoice (clientinvoicebreakdowns): a new one when pBillDetailID is 0, else that row amended.
CREATE PROCEDURE AddClientInvoiceBreakdown(IN pchargeid INT, IN pchargeamount DECIMAL(16,2), IN pInvoiceid INT, IN pPercentage DECIMAL(16,4), IN pBillDetailID INT)
BEGIN
  IF IFNULL(pBillDetailID, 0) = 0 THEN
    INSERT INTO clientinvoicebreakdowns (invoiceid, ChargeID, Percentage, Amount) VALUES (pInvoiceid, pchargeid, pPercentage, pchargeamount);
  ELSE
    UPDATE clientinvoicebreakdowns SET ChargeID = pchargeid, Percentage = pPercentage, Amount = pchargeamount WHERE BreakDownID = pBillDetailID;
  END IF;
END //
DELIMITER ;
