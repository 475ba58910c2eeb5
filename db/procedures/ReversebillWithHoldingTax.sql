DELIMITER //
-- Pay Bills > Reverse Withholding Tax: takes back what applyBillWithHoldingTax did on the bill, its share of the bill
-- settled and its entry BILLWHT-<billid> in the books (unpostTransactions).
CREATE PROCEDURE ReversebillWithHoldingTax(IN pbillID INT, IN pUserID INT)
BEGIN
  UPDATE bills SET billtotalpaid = billtotalpaid - WithholdingTax, WithholdingTax = 0 WHERE billid = pbillID;
  CALL unpostTransactions(CONCAT('BILLWHT-', pbillID));
END //
DELIMITER ;
